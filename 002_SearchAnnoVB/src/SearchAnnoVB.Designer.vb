<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchAnnoVB
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private components As System.ComponentModel.IContainer

    '''<summary>
    '''Clean up any resources being used.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchAnnoVB))
        Me.m_MainMenu = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.returnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.closeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindTheToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAgainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GototoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.firstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstS1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstS2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstS3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextItemtoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextS1toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextS2toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextS3toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.prevToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrevItemtoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrevS1toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrevS2toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrevS3toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastItemtoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastS1toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastS2toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastS3toolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableUnicodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_MainOIX = New AxOUTSIDEXLib.Axoixctrl()
        Me.m_MainMenu.SuspendLayout()
        CType(Me.m_MainOIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'm_MainMenu
        '
        Me.m_MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.GototoolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.m_MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.m_MainMenu.Name = "m_MainMenu"
        Me.m_MainMenu.Size = New System.Drawing.Size(792, 24)
        Me.m_MainMenu.TabIndex = 0
        Me.m_MainMenu.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.returnToolStripMenuItem1, Me.closeToolStripMenuItem1, Me.PrintToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'returnToolStripMenuItem1
        '
        Me.returnToolStripMenuItem1.Name = "returnToolStripMenuItem1"
        Me.returnToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.returnToolStripMenuItem1.Text = "Return to Annotate.doc"
        '
        'closeToolStripMenuItem1
        '
        Me.closeToolStripMenuItem1.Name = "closeToolStripMenuItem1"
        Me.closeToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.closeToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.closeToolStripMenuItem1.Text = "Close"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(186, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.FindToolStripMenuItem, Me.FindTheToolStripMenuItem1, Me.FindAgainToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FindToolStripMenuItem.Text = "&Find"
        '
        'FindTheToolStripMenuItem1
        '
        Me.FindTheToolStripMenuItem1.Name = "FindTheToolStripMenuItem1"
        Me.FindTheToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.FindTheToolStripMenuItem1.Text = "Find ""the"""
        '
        'FindAgainToolStripMenuItem
        '
        Me.FindAgainToolStripMenuItem.Name = "FindAgainToolStripMenuItem"
        Me.FindAgainToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.FindAgainToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FindAgainToolStripMenuItem.Text = "Find &Again"
        '
        'GototoolStripMenuItem
        '
        Me.GototoolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.firstToolStripMenuItem, Me.nextToolStripMenuItem, Me.prevToolStripMenuItem, Me.lastToolStripMenuItem})
        Me.GototoolStripMenuItem.Name = "GototoolStripMenuItem"
        Me.GototoolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.GototoolStripMenuItem.Text = "GotoAnno"
        '
        'firstToolStripMenuItem
        '
        Me.firstToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstItemToolStripMenuItem, Me.FirstS1ToolStripMenuItem, Me.FirstS2ToolStripMenuItem, Me.FirstS3ToolStripMenuItem})
        Me.firstToolStripMenuItem.Name = "firstToolStripMenuItem"
        Me.firstToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.firstToolStripMenuItem.Text = "First"
        '
        'FirstItemToolStripMenuItem
        '
        Me.FirstItemToolStripMenuItem.Name = "FirstItemToolStripMenuItem"
        Me.FirstItemToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.FirstItemToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FirstItemToolStripMenuItem.Text = "Item"
        '
        'FirstS1ToolStripMenuItem
        '
        Me.FirstS1ToolStripMenuItem.Name = "FirstS1ToolStripMenuItem"
        Me.FirstS1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FirstS1ToolStripMenuItem.Text = "Yellow on Blue"
        '
        'FirstS2ToolStripMenuItem
        '
        Me.FirstS2ToolStripMenuItem.Name = "FirstS2ToolStripMenuItem"
        Me.FirstS2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FirstS2ToolStripMenuItem.Text = "Black on Green"
        '
        'FirstS3ToolStripMenuItem
        '
        Me.FirstS3ToolStripMenuItem.Name = "FirstS3ToolStripMenuItem"
        Me.FirstS3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FirstS3ToolStripMenuItem.Text = "White on Gray"
        '
        'nextToolStripMenuItem
        '
        Me.nextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NextItemtoolStripMenuItem, Me.NextS1toolStripMenuItem, Me.NextS2toolStripMenuItem, Me.NextS3toolStripMenuItem})
        Me.nextToolStripMenuItem.Name = "nextToolStripMenuItem"
        Me.nextToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.nextToolStripMenuItem.Text = "Next"
        '
        'NextItemtoolStripMenuItem
        '
        Me.NextItemtoolStripMenuItem.Name = "NextItemtoolStripMenuItem"
        Me.NextItemtoolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.NextItemtoolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NextItemtoolStripMenuItem.Text = "Item"
        '
        'NextS1toolStripMenuItem
        '
        Me.NextS1toolStripMenuItem.Name = "NextS1toolStripMenuItem"
        Me.NextS1toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NextS1toolStripMenuItem.Text = "Yellow on Blue"
        '
        'NextS2toolStripMenuItem
        '
        Me.NextS2toolStripMenuItem.Name = "NextS2toolStripMenuItem"
        Me.NextS2toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NextS2toolStripMenuItem.Text = "Black on Green"
        '
        'NextS3toolStripMenuItem
        '
        Me.NextS3toolStripMenuItem.Name = "NextS3toolStripMenuItem"
        Me.NextS3toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NextS3toolStripMenuItem.Text = "White on Gray"
        '
        'prevToolStripMenuItem
        '
        Me.prevToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrevItemtoolStripMenuItem, Me.PrevS1toolStripMenuItem, Me.PrevS2toolStripMenuItem, Me.PrevS3toolStripMenuItem})
        Me.prevToolStripMenuItem.Name = "prevToolStripMenuItem"
        Me.prevToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.prevToolStripMenuItem.Text = "Prev"
        '
        'PrevItemtoolStripMenuItem
        '
        Me.PrevItemtoolStripMenuItem.Name = "PrevItemtoolStripMenuItem"
        Me.PrevItemtoolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.PrevItemtoolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrevItemtoolStripMenuItem.Text = "Item"
        '
        'PrevS1toolStripMenuItem
        '
        Me.PrevS1toolStripMenuItem.Name = "PrevS1toolStripMenuItem"
        Me.PrevS1toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrevS1toolStripMenuItem.Text = "Yellow on Blue"
        '
        'PrevS2toolStripMenuItem
        '
        Me.PrevS2toolStripMenuItem.Name = "PrevS2toolStripMenuItem"
        Me.PrevS2toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrevS2toolStripMenuItem.Text = "Black on Green"
        '
        'PrevS3toolStripMenuItem
        '
        Me.PrevS3toolStripMenuItem.Name = "PrevS3toolStripMenuItem"
        Me.PrevS3toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrevS3toolStripMenuItem.Text = "White on Gray"
        '
        'lastToolStripMenuItem
        '
        Me.lastToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastItemtoolStripMenuItem, Me.LastS1toolStripMenuItem, Me.LastS2toolStripMenuItem, Me.LastS3toolStripMenuItem})
        Me.lastToolStripMenuItem.Name = "lastToolStripMenuItem"
        Me.lastToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.lastToolStripMenuItem.Text = "Last"
        '
        'LastItemtoolStripMenuItem
        '
        Me.LastItemtoolStripMenuItem.Name = "LastItemtoolStripMenuItem"
        Me.LastItemtoolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.LastItemtoolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LastItemtoolStripMenuItem.Text = "Item"
        '
        'LastS1toolStripMenuItem
        '
        Me.LastS1toolStripMenuItem.Name = "LastS1toolStripMenuItem"
        Me.LastS1toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LastS1toolStripMenuItem.Text = "Yellow on Blue"
        '
        'LastS2toolStripMenuItem
        '
        Me.LastS2toolStripMenuItem.Name = "LastS2toolStripMenuItem"
        Me.LastS2toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LastS2toolStripMenuItem.Text = "Black on Green"
        '
        'LastS3toolStripMenuItem
        '
        Me.LastS3toolStripMenuItem.Name = "LastS3toolStripMenuItem"
        Me.LastS3toolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LastS3toolStripMenuItem.Text = "White on Gray"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableUnicodeToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ToolsToolStripMenuItem.Text = "&Options"
        '
        'EnableUnicodeToolStripMenuItem
        '
        Me.EnableUnicodeToolStripMenuItem.Name = "EnableUnicodeToolStripMenuItem"
        Me.EnableUnicodeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.EnableUnicodeToolStripMenuItem.Text = "Enable Unicode"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'm_MainOIX
        '
        Me.m_MainOIX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_MainOIX.Enabled = True
        Me.m_MainOIX.Location = New System.Drawing.Point(0, 24)
        Me.m_MainOIX.Name = "m_MainOIX"
        Me.m_MainOIX.OcxState = CType(resources.GetObject("m_MainOIX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.m_MainOIX.Size = New System.Drawing.Size(792, 442)
        Me.m_MainOIX.TabIndex = 1
        '
        'SearchAnnoVB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.m_MainOIX)
        Me.Controls.Add(Me.m_MainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.m_MainMenu
        Me.Name = "SearchAnnoVB"
        Me.Text = "VB SearchAnno"
        Me.m_MainMenu.ResumeLayout(False)
        Me.m_MainMenu.PerformLayout()
        CType(Me.m_MainOIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents m_MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableUnicodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents closeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAgainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_MainOIX As AxOUTSIDEXLib.Axoixctrl
    Friend WithEvents FindTheToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents GototoolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents firstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents FirstItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents FirstS1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents FirstS2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents FirstS3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents nextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents NextItemtoolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents NextS1toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents NextS2toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents NextS3toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents prevToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents PrevItemtoolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents PrevS1toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents PrevS2toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents PrevS3toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents LastItemtoolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents LastS1toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents LastS2toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents LastS3toolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents returnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
