' Form that hosts the m_MainOIX viewer control, highlights every occurrence of "the" in the opened
' document with annotations, and lets the user move between those annotations from menus. On load,
' InitializeSearchAnno stores the sample filename and defines highlight styles 1 to 3. Only then
' does OpenAFile open the default file, because it relies on strSampleFile. Each successful open
' runs HighlightWords, which gives consecutive matches styles 1, 2, 3, 1… and tags each with the
' matching mask from nListMarks. The Go-to handlers pass those masks to GotoAnnotation to step
' through all annotations or through a single style.
Partial Public Class SearchAnnoVB
    Inherits System.Windows.Forms.Form

    ' Constants for the annotations menu
    Private Const ANNO_MASK_ANY As Integer = &H800000
    ''' <summary>
    ''' Each style mask is ANNO_MASK_ANY plus one extra bit (&amp;H1000000, &amp;H2000000,
    ''' &amp;H4000000), so every style mask also carries the ANNO_MASK_ANY bit.
    ''' </summary>
    Private Const ANNO_MASK_STYLE1 As Integer = &H1800000
    Private Const ANNO_MASK_STYLE2 As Integer = &H2800000
    Private Const ANNO_MASK_STYLE3 As Integer = &H4800000

    Private bUseUnicode As Boolean ' Do we have a unicode display od file?
    Private strSampleFile As String ' name of the file

    ''' <summary>
    ''' Indexed by nCount Mod 3 in HighlightWords, so entry k must match style number k + 1 passed
    ''' alongside it.
    ''' </summary>
    Private nListMarks As Integer() = New Integer() {ANNO_MASK_STYLE1, ANNO_MASK_STYLE2, ANNO_MASK_STYLE3}

    Public Sub New()
        '
        ' Required for Windows Form Designer support
        '
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Initialize sample application
    ''' </summary>
    Private Sub InitializeSearchAnno()

        ' Get the sample filename
        strSampleFile = OITUtilities.MiscUtils.GetAnnotateFilename()

        ' we are initially NOT using unicode
        bUseUnicode = False

        ' Set styles for the annotations to be displayed.

        ' Style 1 - Yellow on Blue
        m_MainOIX.HiliteStyle(1, 3, 65535, 16711680, 0)
        ' Style 2 - Black on Green
        m_MainOIX.HiliteStyle(2, 3, 0, 65280, 0)
        ' Style 3 - White on Gray
        m_MainOIX.HiliteStyle(3, 3, 16777215, 8421504, 0)

    End Sub

    ''' <summary>
    ''' Walks the document one raw-text block at a time, finding each "the" in the current block
    ''' with InStr, and converts its 1-based block position to a document position by adding the
    ''' block's starting offset. It then adds a highlight annotation for that span. After a block is
    ''' exhausted, the next block is requested from the offset just past its end.
    ''' </summary>
    Private Sub HighlightWords()

        ' Declared as Object, so the arithmetic below is late-bound; starting at 0 makes the first
        ' GetRawText read from the start of the document.
        Dim nCurrentOffset As Object = 0
        ' InStr positions are 1-based, so each block's scan restarts at 1.
        Dim nFirstPos As Object = 1
        Dim nFindPos As Object
        Dim nCount As Object = 0
        Dim bOK As Boolean

        Dim ptrStartPos As New OUTSIDEXLib.OixPos
        Dim ptrEndPos As New OUTSIDEXLib.OixPos

        ' get Raw Text
        m_MainOIX.GetRawText(nCurrentOffset)

        Do
            ' A 0 result here means the block has no match and the inner loop is skipped.
            nFindPos = InStr(nFirstPos, m_MainOIX.RawTextString, "the")

            ' The block scan ends when InStr returns 0.
            While Not (nFindPos = 0)

                ' Move old "start" past this "the"
                nFirstPos = nFindPos + 3

                ' Calculate start and end positions
                ' Work out the offset for the start of text string in the document
                m_MainOIX.SetActualCount(ptrStartPos, nFindPos + nCurrentOffset - 1)
                ' Example: block offset 100 and "the" found at position 5 give start 104 and end
                ' 107, three characters on. The annotation data ORs the cycling style mask with
                ' the running count; for count 4, 4 Mod 3 = 1, which selects ANNO_MASK_STYLE2 Or 4
                ' with style 2.
                m_MainOIX.SetActualCount(ptrEndPos, nFindPos + 3 + nCurrentOffset - 1)

                ' Apply the annotation
                m_MainOIX.AddAnnotationHilite(nListMarks(nCount Mod 3) Or nCount, (nCount Mod 3) + 1, 0, 0, 0, 0, ptrStartPos, ptrEndPos)

                ' Get the next match
                nFindPos = InStr(nFirstPos, m_MainOIX.RawTextString, "the")

                ' Increment count for property data
                ' (used to color differences)
                nCount = nCount + 1
            End While

            ' Update the current offset
            nCurrentOffset = m_MainOIX.RawTextOffset + Len(m_MainOIX.RawTextString)

            ' Set OIX view up for next block of text to be searched.
            nFirstPos = 1

            ' Read another raw text block
            bOK = m_MainOIX.GetRawText(nCurrentOffset)
        Loop While (bOK And (nCurrentOffset <> nFindPos))

    End Sub

    ''' <summary>
    ''' bdefault True reopens strSampleFile. False calls ViewFile(True) with no filename. A nonzero
    ''' result counts as success, and highlighting runs only then, so each open annotates the newly
    ''' loaded document.
    ''' </summary>
    Private Sub OpenAFile(ByVal bdefault As Boolean)

        Dim nRetVal As Integer = 0

        ' Should we open default file or do a ViewFile
        If (bdefault) Then
            ' Returns the result of ViewFile, which is then tested as a Boolean.
            nRetVal = m_MainOIX.ViewFile(False, strSampleFile)
        Else
            nRetVal = m_MainOIX.ViewFile(True)
        End If

        ' test if OK
        If nRetVal Then
            ' Title shows the display name, the file type name and its numeric id narrowed to
            ' Short.
            Text = "VB SearchAnno " + m_MainOIX.FileInfoDisplayName + " - " + m_MainOIX.FileInfoFileIdName + "(" + CType(m_MainOIX.FileInfoFileId, Short).ToString + ")"
            ' Highlight instances of the with an annotation
            HighlightWords()
        Else
            ' Same title as after OnFileClose, marking that no file is shown.
            Text = "VB SearchAnno"
        End If
    End Sub

    ' Handle load form method.
    Private Sub OnLoadForm(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        ' InitializeSearchAnno must run before OpenAFile, since it sets strSampleFile and the
        ' three highlight styles that the annotations reference.
        bUseUnicode = False
        ' Initialize sample application
        InitializeSearchAnno()
        ' open the default file
        OpenAFile(True)
    End Sub

    ' Menu functions follow
    Private Sub OnFileOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles OpenToolStripMenuItem.Click
        OpenAFile(False)
    End Sub

    ''' <summary>
    ''' Reopens the sample file, which also reruns HighlightWords on it.
    ''' </summary>
    Private Sub OnFileReturn(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles returnToolStripMenuItem1.Click
        OpenAFile(True)
    End Sub

    Private Sub OnFilePrint(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PrintToolStripMenuItem.Click
        m_MainOIX.PrintOI(1, 0, 1, 0)
    End Sub

    Private Sub OnFileClose(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles closeToolStripMenuItem1.Click
        ' Empties the viewer and resets the title to the no-file state used by OpenAFile.
        m_MainOIX.Clear()
        Text = "VB SearchAnno"
    End Sub

    Private Sub OnAppExit(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OnEditCopy(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CopyToolStripMenuItem.Click
        m_MainOIX.CopyToClip()
    End Sub

    Private Sub OnHelpAbout(ByVal sender As System.Object, ByVal e As System.EventArgs) _
         Handles AboutToolStripMenuItem.Click
        OITUtilities.OITUtilAboutBox.OITUtilShowAboutBox("VB SearchAnno", "SearchAnnoVB.NET", "Sample application to demonstrate searching and annotations using Visual basic.NET")
    End Sub

    Private Sub OnEnableUnicode(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles EnableUnicodeToolStripMenuItem.Click
        ' Flag and menu check mark are kept in step by toggling the flag first.
        bUseUnicode = Not (bUseUnicode)

        ' Check the menu item if Unicode is on
        EnableUnicodeToolStripMenuItem.Checked = bUseUnicode
        ' CType of True to Int32 yields -1 in Visual Basic and False yields 0.
        m_MainOIX.SystemUnicode = CType(bUseUnicode, Int32)
        ' Reloads only when a file is loaded. This path calls ViewFile directly, so it neither
        ' reruns HighlightWords nor updates the title.
        If (m_MainOIX.FileInfoName <> "") Then
            ' Reload the current file if applicable.
            m_MainOIX.ViewFile(False, m_MainOIX.FileInfoName)
        End If
    End Sub

    Private Sub OnEditFind(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FindToolStripMenuItem.Click
        ' Same arguments as OnFindThe except an empty search text and -1 as the first argument.
        m_MainOIX.Search(-1, "", 2, 4, 1)
    End Sub

    Private Sub OnFindAgain(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FindAgainToolStripMenuItem.Click
        ' Continues from whichever search OnEditFind or OnFindThe last started.
        m_MainOIX.SearchNext(0)
    End Sub

    Private Sub OnFindThe(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FindTheToolStripMenuItem1.Click
        ' Searches for the same literal "the" that HighlightWords annotates.
        m_MainOIX.Search(0, "the", 2, 4, 1)
    End Sub

    Private Sub OnFirstItem(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FirstItemToolStripMenuItem.Click
        ' Across these handlers, the first GotoAnnotation argument is 0 for First, 3 for Next, 2
        ' for Prev and 1 for Last. The mask limits the move to any annotation or to one style.
        m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_ANY)
    End Sub

    Private Sub OnFirstStyle1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FirstS1ToolStripMenuItem.Click
        ' Matches only annotations created with style 1, because HighlightWords tagged them with
        ' this mask.
        m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE1)
    End Sub

    Private Sub OnFirstStyle2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FirstS2ToolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE2)
    End Sub

    Private Sub OnFirstStyle3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FirstS3ToolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE3)
    End Sub

    ''' <summary>
    ''' Wired to two menu items, so both move to the next annotation of any style.
    ''' </summary>
    Private Sub OnNextItem(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles NextItemtoolStripMenuItem.Click, nextToolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_ANY)
    End Sub

    Private Sub OnNextStyle1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles NextS1toolStripMenuItem.Click
        ' Same style-1 mask as OnFirstStyle1, stepping forward.
        m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE1)
    End Sub

    Private Sub OnNextStyle2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles NextS2toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE2)
    End Sub

    Private Sub OnNextStyle3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles NextS3toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE3)
    End Sub

    Private Sub OnPrevItem(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PrevItemtoolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_ANY)
    End Sub

    Private Sub OnPrevStyle1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PrevS1toolStripMenuItem.Click
        ' Backward counterpart of OnNextStyle1 for style 1.
        m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE1)
    End Sub

    Private Sub OnPrevStyle2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PrevS2toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE2)
    End Sub

    Private Sub OnPrevStyle3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PrevS3toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE3)
    End Sub

    Private Sub OnLastItem(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles LastItemtoolStripMenuItem.Click
        ' Counterpart of OnFirstItem that jumps to the final annotation of any style.
        m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_ANY)
    End Sub

    Private Sub OnLastStyle1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles LastS1toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE1)
    End Sub

    Private Sub OnLastStyle2(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles LastS2toolStripMenuItem.Click
        m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE2)
    End Sub

    Private Sub OnLastStyle3(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles LastS3toolStripMenuItem.Click
        ' Ends the Last group, using the style-3 mask also used by OnFirstStyle3 and its Next and
        ' Prev counterparts.
        m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE3)
    End Sub

End Class
