Imports AxOUTSIDEXLib
Imports OITUtilities

' A simple Windows Forms application that allows to view a file using the OUTSIDE In Viewer Technology
Partial Public Class SimpleVB

    Private Shared bUseRedirectedIO As Boolean
    Private Shared bUseExtendedFI As Boolean

    ' Standard Entry point
    Public Shared Sub Main()
        bUseRedirectedIO = False
        bUseExtendedFI = False

        Application.Run(New SimpleVB())
    End Sub

    ' This handler is executed when the File Open menu item is selected
    Private Sub OnFileOpen(ByVal sender As [Object], ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim nResult As Integer = 0

        ' If Redirected IO option is selected use it, otherwise use Secured or File system I/O 
        If bUseRedirectedIO = True Then
            nResult = OpenWithRedirectedIO()
        Else
            ' bSecured = true, varAuthor = Null
            nResult = m_MainOIX.ViewFile(True, DBNull.Value)
        End If

        ' A nonzero result from either path counts as a successful open. Zero, including a
        ' cancelled dialog or a trapped exception, resets the title.
        If nResult <> 0 Then
            ' Update the Title Bar
            Text = "VB Simple " & m_MainOIX.FileInfoDisplayName & " - " & m_MainOIX.FileInfoFileIdName & "(" & m_MainOIX.FileInfoFileId.ToString() & ")"
        Else
            ' Reset Title Bar
            Text = "VB Simple"
        End If
    End Sub

    ' Handles the Redirected I/O menu item
    Private Sub OnOptionRedirectedIO(ByVal sender As [Object], ByVal e As EventArgs) Handles RedirectedIOToolStripMenuItem.Click
        ' Toggle Flag
        bUseRedirectedIO = Not bUseRedirectedIO

        ' Update the menu item
        RedirectedIOToolStripMenuItem.Checked = bUseRedirectedIO
    End Sub

    ' Handles the Extended FI menu item
    Private Sub OnOptionExtendedFI(ByVal sender As [Object], ByVal e As EventArgs) Handles ExtendedFIToolStripMenuItem.Click
        ' Toggle Flag
        bUseExtendedFI = Not bUseExtendedFI

        ' Set Extended FI flag
        m_MainOIX.FIFlags = CInt(bUseExtendedFI)

        ' Update the menu item
        ExtendedFIToolStripMenuItem.Checked = bUseExtendedFI
    End Sub

    ' This handler is executed when the File Print menu item is selected
    Private Sub OnFilePrint(ByVal sender As [Object], ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
        m_MainOIX.PrintOI(1, 0, 1, 0)
    End Sub

    ' This handler is executed when the File Close menu item is selected
    Private Sub OnFileClose(ByVal sender As [Object], ByVal e As EventArgs) Handles closeToolStripMenuItem1.Click
        m_MainOIX.Clear()

        ' Reset Title Bar
        Text = "VB Simple"
    End Sub

    ' This handler is executed when the File Exit menu item is selected
    Private Sub OnAppExit(ByVal sender As [Object], ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    ' This handler is executed when the Edit Copy menu item is selected
    Private Sub OnEditCopy(ByVal sender As [Object], ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        m_MainOIX.CopyToClip()
    End Sub

    ' This handler is executed when the Help About  menu item is selected
    Private Sub OnHelpAbout(ByVal sender As [Object], ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        OITUtilAboutBox.OITUtilShowAboutBox("VB Simple", "SimpleVB.NET", "Sample application to demonstrate basic file viewing and Redirected I/O using Visual basic.NET")
    End Sub

    ''' <summary>
    ''' This function display an OpenFileDialog to get the file path
    ''' It then instantiates an OITUtilRedirectedIO object that will be passed to ViewFile 
    ''' so that the Redirected I/O is used (via control OIX events) to read the file.
    ''' The file path name passed to OITUtilRedirectedIO constructor is only used in case
    ''' a derived filter is needed to parse this file.
    ''' </summary>
    ''' <returns>Result of ViewFile call</returns>
    Private Function OpenWithRedirectedIO() As Integer
        ' Stays 0 when the dialog is cancelled, so OnFileOpen resets the title bar.
        Dim nResult As Integer = 0
        Dim OpenFileDlg As New OpenFileDialog()
        If OpenFileDlg.ShowDialog() = DialogResult.OK Then
            ' Each open gets its own OITUtilRedirectedIO, so no position or state carries over
            ' from an earlier file.
            Dim myRedirectedIO As New OITUtilRedirectedIO(OpenFileDlg.FileName)
            ' Since the Redirected IO will be provided thru event, 
            ' bSecured is False and varAuthor is the empty string "" 
            Try
                ' Only the object passed last is handed back to the event handlers as varData. If
                ' ViewFile throws, nResult stays 0, so the caller treats the open as failed and
                ' resets the title.
                nResult = m_MainOIX.ViewFile(False, "", IOTYPE_REDIRECT, 0, 0, 0, 0, myRedirectedIO)
            Catch ex As Exception
                MsgBox("Trapped exception from ViewFile" + vbCrLf + ex.Message)
            End Try
        End If

        Return nResult
    End Function

    '
    ' HANDLERS FOR REDIRECTED I/O EVENTS 
    '

    Private Sub OnOIXOpen(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_OpenEvent) Handles m_MainOIX.Open
        ' The cast succeeds only when varData is the OITUtilRedirectedIO given to ViewFile; any
        ' other object makes DirectCast throw.
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        VBRedirectedIO.Open()

        ' Let ViewFile continue succesfully
        e.pResult = 0
    End Sub

    ''' <summary>
    ''' Supplies file bytes to the control on request. An empty read on a nonzero request is
    ''' reported as end of data.
    ''' </summary>
    Private Sub OnOIXRead(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_ReadEvent) Handles m_MainOIX.Read
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        VBRedirectedIO.Read(e.size, e.pData, e.pCount)

        '  If data was requested but nothing was returned then return "End of Data" 
        If (e.size <> 0) And (e.pCount = 0) Then
            ' -1 tells the control no more data is available.
            e.pResult = -1
        Else
            '  Let ViewFile continue succesfully
            e.pResult = 0
        End If
    End Sub

    Private Sub OnOIXSeek(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_SeekEvent) Handles m_MainOIX.Seek
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        ' The result of Seek is passed to the control unchanged, so a failure there reaches
        ' ViewFile.
        e.pResult = VBRedirectedIO.Seek(e.offset, e.from)
    End Sub

    Private Sub OnOIXGetInfo(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_GetInfoEvent) Handles m_MainOIX.GetInfo
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        ' The result of GetInfo is passed to the control unchanged.
        e.pResult = VBRedirectedIO.GetInfo(e.infoId, e.pInfo)
    End Sub

    Private Sub OnOIXTell(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_TellEvent) Handles m_MainOIX.Tell
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        ' The current position comes from the same OITUtilRedirectedIO that served the reads and
        ' seeks.
        e.pOffset = VBRedirectedIO.Tell()

        ' Let ViewFile continue succesfully
        e.pResult = 0
    End Sub

    Private Sub OnOIXClose(ByVal sender As [Object], ByVal e As AxOUTSIDEXLib._Doixctrl_CloseEvent) Handles m_MainOIX.Close
        Dim VBRedirectedIO As OITUtilRedirectedIO = DirectCast(e.varData, OITUtilRedirectedIO)

        e.pResult = VBRedirectedIO.Close()

        ' Let ViewFile continue succesfully
        e.pResult = 0
    End Sub

End Class
