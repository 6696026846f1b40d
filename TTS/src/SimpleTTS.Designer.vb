Partial Class SimpleTTS
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim InsertEmph As System.Windows.Forms.Button
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SimpleTTS))
        Me.cmbVoices = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mainmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFromTextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryRecentDocuments = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveTextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllBookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideShowBookmarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForTTSBooksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForSoftwareUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TTSBooksAndMore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertAPauseOf500MmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertEmphasizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseEmphasizeTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellWordsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSpellWordsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeLevel100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseVolumeTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PitchVoice2higherToneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClosePitchTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadFasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadSlowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseReadingSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseInterpretAsNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseInterpretAsFractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterpretAsFractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseProsopdyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedSystemOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckAvailableVoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForCortanaVoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAndReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.flTxtFile = New System.Windows.Forms.OpenFileDialog()
        Me.trVolume = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpeakToFile = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.InsertSilence = New System.Windows.Forms.Button()
        Me.InCreaseVolume80 = New System.Windows.Forms.Button()
        Me.IncreaseVolume100 = New System.Windows.Forms.Button()
        Me.SetPitchMin2 = New System.Windows.Forms.Button()
        Me.SetPitchPlus2 = New System.Windows.Forms.Button()
        Me.CloseEmph = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.SelectVoice = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoCtrlZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoCtrlYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSMLOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertSilenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertEmphasizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseEmphasizeTagToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellItToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellWordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSpellWordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeincreaseOrDecreaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetVolumeTo80ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetVolumeTo100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseVolumeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PitchhigherlowerVoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pitch2ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pitch2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClosePitchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterpretAsNumberDigitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseNumberDigitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterpretAsFranctionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegularnormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextAlignLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextAlignRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindCtrlFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrikeThroughToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpellCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertImageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopVoice = New System.Windows.Forms.Button()
        Me.ReadFaster = New System.Windows.Forms.Button()
        Me.ReadFasterClose = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartTalking = New System.Windows.Forms.Button()
        Me.InsertPause = New System.Windows.Forms.Button()
        Me.ResumeVoice = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SpeakSelectedText = New System.Windows.Forms.Button()
        Me.TxtInProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StopWatch = New System.Windows.Forms.Label()
        Me.StartFromCursor = New System.Windows.Forms.Button()
        Me.RemoteControl = New System.Windows.Forms.GroupBox()
        Me.reopenLastEbook = New System.Windows.Forms.CheckBox()
        Me.cortana_panel = New System.Windows.Forms.Panel()
        Me.ForceSSML = New System.Windows.Forms.CheckBox()
        Me.txtSignature = New System.Windows.Forms.TextBox()
        Me.BookMarks = New System.Windows.Forms.ListBox()
        Me.ClearHistory = New System.Windows.Forms.Button()
        Me.txtConfiguration = New System.Windows.Forms.TextBox()
        Me.txtSafeFile = New System.Windows.Forms.TextBox()
        Me.btnCloseSPellIt = New System.Windows.Forms.Button()
        Me.btnSpellIt = New System.Windows.Forms.Button()
        Me.btnReadSlower = New System.Windows.Forms.Button()
        Me.VolumeLevel = New System.Windows.Forms.Label()
        Me.EncodeText = New System.Windows.Forms.RichTextBox()
        Me.CurrentSpeed = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RateBar1 = New System.Windows.Forms.TrackBar()
        Me.TxtReplace = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CortanaReg = New System.Windows.Forms.TextBox()
        Me.btnPageSetup = New System.Windows.Forms.Button()
        Me.btnPrintPreview = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PrintPreviewDialog = New ClassLibrary1.PrintPreviewDialogSelectPrinter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Spelling1 = New NetSpell.SpellChecker.Spelling(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtZoomSize = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Wait = New System.Windows.Forms.Panel()
        Me.WaitDocumentLoading = New System.Windows.Forms.PictureBox()
        Me.WaitLabel = New System.Windows.Forms.Label()
        Me.ReadText = New ClassLibrary1.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.totalWords = New System.Windows.Forms.Label()
        Me.time2Read = New System.Windows.Forms.Label()
        Me.stopwatchTimer = New System.Windows.Forms.Label()
        Me.SimpleTTSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        InsertEmph = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.trVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.RemoteControl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Wait.SuspendLayout()
        CType(Me.WaitDocumentLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleTTSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InsertEmph
        '
        InsertEmph.BackColor = System.Drawing.Color.Black
        InsertEmph.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        InsertEmph.ForeColor = System.Drawing.Color.White
        InsertEmph.Location = New System.Drawing.Point(9, 22)
        InsertEmph.Name = "InsertEmph"
        InsertEmph.Size = New System.Drawing.Size(116, 23)
        InsertEmph.TabIndex = 9
        InsertEmph.Text = "insert emphasize"
        InsertEmph.UseVisualStyleBackColor = False
        AddHandler InsertEmph.Click, AddressOf InsertEmph_Click
        '
        'cmbVoices
        '
        Me.cmbVoices.FormattingEnabled = True
        Me.cmbVoices.Location = New System.Drawing.Point(6, 306)
        Me.cmbVoices.Name = "cmbVoices"
        Me.cmbVoices.Size = New System.Drawing.Size(243, 21)
        Me.cmbVoices.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mainmenu, Me.SpeechToolStripMenuItem, Me.AdvancedSystemOptionsToolStripMenuItem, Me.ImageToolStripMenuItem, Me.FontToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(1, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1598, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mainmenu
        '
        Me.mainmenu.AutoSize = False
        Me.mainmenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadFromTextFileToolStripMenuItem, Me.HistoryRecentDocuments, Me.NewToolStripMenuItem, Me.SaveTextFileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.About, Me.PrintToolStripMenuItem, Me.PreviewToolStripMenuItem, Me.PrintDocumentToolStripMenuItem, Me.BookmarkToolStripMenuItem, Me.ClearAllBookmarksToolStripMenuItem, Me.HideShowBookmarksToolStripMenuItem, Me.CheckForTTSBooksToolStripMenuItem, Me.CheckForSoftwareUpdatesToolStripMenuItem, Me.TTSBooksAndMore, Me.ExitToolStripMenuItem})
        Me.mainmenu.Image = My.Resources.Resources.folder2
        Me.mainmenu.Name = "mainmenu"
        Me.mainmenu.ShowShortcutKeys = False
        Me.mainmenu.Size = New System.Drawing.Size(94, 20)
        Me.mainmenu.Text = "&File"
        '
        'LoadFromTextFileToolStripMenuItem
        '
        Me.LoadFromTextFileToolStripMenuItem.Image = My.Resources.Resources.Image1
        Me.LoadFromTextFileToolStripMenuItem.Name = "LoadFromTextFileToolStripMenuItem"
        Me.LoadFromTextFileToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.LoadFromTextFileToolStripMenuItem.Text = "&Open Document"
        Me.LoadFromTextFileToolStripMenuItem.ToolTipText = "Click here to open an existing document"
        '
        'HistoryRecentDocuments
        '
        Me.HistoryRecentDocuments.Image = My.Resources.Resources.copyText
        Me.HistoryRecentDocuments.Name = "HistoryRecentDocuments"
        Me.HistoryRecentDocuments.Size = New System.Drawing.Size(238, 22)
        Me.HistoryRecentDocuments.Text = "Recent documents"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = My.Resources.Resources.document2
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.NewToolStripMenuItem.Text = "&New Document"
        '
        'SaveTextFileToolStripMenuItem
        '
        Me.SaveTextFileToolStripMenuItem.Image = My.Resources.Resources.nice12
        Me.SaveTextFileToolStripMenuItem.Name = "SaveTextFileToolStripMenuItem"
        Me.SaveTextFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveTextFileToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SaveTextFileToolStripMenuItem.Text = "Save Document"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources.help2
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'About
        '
        Me.About.Image = My.Resources.Resources.about1
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(238, 22)
        Me.About.Text = "About"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PrintToolStripMenuItem.Text = "Page Setup"
        '
        'PreviewToolStripMenuItem
        '
        Me.PreviewToolStripMenuItem.Image = My.Resources.Resources.printPreview
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PreviewToolStripMenuItem.Text = "Preview"
        '
        'PrintDocumentToolStripMenuItem
        '
        Me.PrintDocumentToolStripMenuItem.Image = My.Resources.Resources.printPage
        Me.PrintDocumentToolStripMenuItem.Name = "PrintDocumentToolStripMenuItem"
        Me.PrintDocumentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintDocumentToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PrintDocumentToolStripMenuItem.Text = "Print document"
        '
        'BookmarkToolStripMenuItem
        '
        Me.BookmarkToolStripMenuItem.Image = My.Resources.Resources.checkCortana
        Me.BookmarkToolStripMenuItem.Name = "BookmarkToolStripMenuItem"
        Me.BookmarkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.BookmarkToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.BookmarkToolStripMenuItem.Text = "Bookmark"
        '
        'ClearAllBookmarksToolStripMenuItem
        '
        Me.ClearAllBookmarksToolStripMenuItem.Image = My.Resources.Resources.checkCortana
        Me.ClearAllBookmarksToolStripMenuItem.Name = "ClearAllBookmarksToolStripMenuItem"
        Me.ClearAllBookmarksToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ClearAllBookmarksToolStripMenuItem.Text = "Clear all bookmarks"
        '
        'HideShowBookmarksToolStripMenuItem
        '
        Me.HideShowBookmarksToolStripMenuItem.Image = My.Resources.Resources.checkCortana
        Me.HideShowBookmarksToolStripMenuItem.Name = "HideShowBookmarksToolStripMenuItem"
        Me.HideShowBookmarksToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HideShowBookmarksToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.HideShowBookmarksToolStripMenuItem.Text = "Hide/Show bookmarks"
        '
        'CheckForTTSBooksToolStripMenuItem
        '
        Me.CheckForTTSBooksToolStripMenuItem.Image = CType(resources.GetObject("CheckForTTSBooksToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForTTSBooksToolStripMenuItem.Name = "CheckForTTSBooksToolStripMenuItem"
        Me.CheckForTTSBooksToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CheckForTTSBooksToolStripMenuItem.Text = "Check Online for TTS books"
        '
        'CheckForSoftwareUpdatesToolStripMenuItem
        '
        Me.CheckForSoftwareUpdatesToolStripMenuItem.Image = My.Resources.Resources.update
        Me.CheckForSoftwareUpdatesToolStripMenuItem.Name = "CheckForSoftwareUpdatesToolStripMenuItem"
        Me.CheckForSoftwareUpdatesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CheckForSoftwareUpdatesToolStripMenuItem.Text = "Check for Software Updates"
        '
        'TTSBooksAndMore
        '
        Me.TTSBooksAndMore.Image = My.Resources.Resources.comment
        Me.TTSBooksAndMore.Name = "TTSBooksAndMore"
        Me.TTSBooksAndMore.Size = New System.Drawing.Size(238, 22)
        Me.TTSBooksAndMore.Text = "TTS++ Books and more"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.exit1
        Me.ExitToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SpeechToolStripMenuItem
        '
        Me.SpeechToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertAPauseOf500MmsToolStripMenuItem, Me.InsertEmphasizeToolStripMenuItem, Me.CloseEmphasizeTagToolStripMenuItem, Me.SpellWordsToolStripMenuItem1, Me.CloseSpellWordsToolStripMenuItem1, Me.VToolStripMenuItem, Me.VolumeLevel100ToolStripMenuItem, Me.CloseVolumeTagToolStripMenuItem, Me.PitchVoice2higherToneToolStripMenuItem, Me.PToolStripMenuItem, Me.ClosePitchTagToolStripMenuItem, Me.ReadFasterToolStripMenuItem, Me.ReadSlowerToolStripMenuItem, Me.CloseReadingSpeedToolStripMenuItem, Me.InterpretAsNumberlikeSaying911ToolStripMenuItem, Me.CloseInterpretAsNumberToolStripMenuItem, Me.CloseInterpretAsFractionToolStripMenuItem, Me.InterpretAsFractionToolStripMenuItem, Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem, Me.CloseProsopdyToolStripMenuItem})
        Me.SpeechToolStripMenuItem.Image = My.Resources.Resources.ssmlTools
        Me.SpeechToolStripMenuItem.Name = "SpeechToolStripMenuItem"
        Me.SpeechToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.SpeechToolStripMenuItem.Text = "SSML options"
        '
        'InsertAPauseOf500MmsToolStripMenuItem
        '
        Me.InsertAPauseOf500MmsToolStripMenuItem.Image = My.Resources.Resources.smiley15
        Me.InsertAPauseOf500MmsToolStripMenuItem.Name = "InsertAPauseOf500MmsToolStripMenuItem"
        Me.InsertAPauseOf500MmsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.InsertAPauseOf500MmsToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.InsertAPauseOf500MmsToolStripMenuItem.Text = "Insert a pause of 500 mms"
        '
        'InsertEmphasizeToolStripMenuItem
        '
        Me.InsertEmphasizeToolStripMenuItem.Image = My.Resources.Resources.smiley1
        Me.InsertEmphasizeToolStripMenuItem.Name = "InsertEmphasizeToolStripMenuItem"
        Me.InsertEmphasizeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.InsertEmphasizeToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.InsertEmphasizeToolStripMenuItem.Text = "Insert Emphasize"
        '
        'CloseEmphasizeTagToolStripMenuItem
        '
        Me.CloseEmphasizeTagToolStripMenuItem.Image = My.Resources.Resources.smiley2
        Me.CloseEmphasizeTagToolStripMenuItem.Name = "CloseEmphasizeTagToolStripMenuItem"
        Me.CloseEmphasizeTagToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.CloseEmphasizeTagToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseEmphasizeTagToolStripMenuItem.Text = "Close Emphasize tag"
        '
        'SpellWordsToolStripMenuItem1
        '
        Me.SpellWordsToolStripMenuItem1.Image = My.Resources.Resources.smiley15
        Me.SpellWordsToolStripMenuItem1.Name = "SpellWordsToolStripMenuItem1"
        Me.SpellWordsToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.SpellWordsToolStripMenuItem1.Size = New System.Drawing.Size(265, 22)
        Me.SpellWordsToolStripMenuItem1.Text = "Spell word(s)"
        '
        'CloseSpellWordsToolStripMenuItem1
        '
        Me.CloseSpellWordsToolStripMenuItem1.Image = My.Resources.Resources.smiley11
        Me.CloseSpellWordsToolStripMenuItem1.Name = "CloseSpellWordsToolStripMenuItem1"
        Me.CloseSpellWordsToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.CloseSpellWordsToolStripMenuItem1.Size = New System.Drawing.Size(265, 22)
        Me.CloseSpellWordsToolStripMenuItem1.Text = "Close spell word(s)"
        '
        'VToolStripMenuItem
        '
        Me.VToolStripMenuItem.Image = My.Resources.Resources.smiley3
        Me.VToolStripMenuItem.Name = "VToolStripMenuItem"
        Me.VToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.VToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VToolStripMenuItem.Text = "Volume Level 80"
        '
        'VolumeLevel100ToolStripMenuItem
        '
        Me.VolumeLevel100ToolStripMenuItem.Image = My.Resources.Resources.smiley4
        Me.VolumeLevel100ToolStripMenuItem.Name = "VolumeLevel100ToolStripMenuItem"
        Me.VolumeLevel100ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.VolumeLevel100ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VolumeLevel100ToolStripMenuItem.Text = "Volume Level 100"
        '
        'CloseVolumeTagToolStripMenuItem
        '
        Me.CloseVolumeTagToolStripMenuItem.Image = My.Resources.Resources.smiley5
        Me.CloseVolumeTagToolStripMenuItem.Name = "CloseVolumeTagToolStripMenuItem"
        Me.CloseVolumeTagToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.CloseVolumeTagToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseVolumeTagToolStripMenuItem.Text = "Close Volume tag"
        '
        'PitchVoice2higherToneToolStripMenuItem
        '
        Me.PitchVoice2higherToneToolStripMenuItem.Image = My.Resources.Resources.smiley6
        Me.PitchVoice2higherToneToolStripMenuItem.Name = "PitchVoice2higherToneToolStripMenuItem"
        Me.PitchVoice2higherToneToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.PitchVoice2higherToneToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.PitchVoice2higherToneToolStripMenuItem.Text = "Pitch Voice +2 (higher voice)"
        '
        'PToolStripMenuItem
        '
        Me.PToolStripMenuItem.Image = My.Resources.Resources.smiley7
        Me.PToolStripMenuItem.Name = "PToolStripMenuItem"
        Me.PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.PToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.PToolStripMenuItem.Text = "Pitch Voice -2 (lower voice)"
        '
        'ClosePitchTagToolStripMenuItem
        '
        Me.ClosePitchTagToolStripMenuItem.Image = My.Resources.Resources.smiley8
        Me.ClosePitchTagToolStripMenuItem.Name = "ClosePitchTagToolStripMenuItem"
        Me.ClosePitchTagToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.ClosePitchTagToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ClosePitchTagToolStripMenuItem.Text = "Close Pitch tag"
        '
        'ReadFasterToolStripMenuItem
        '
        Me.ReadFasterToolStripMenuItem.Image = My.Resources.Resources.smiley1
        Me.ReadFasterToolStripMenuItem.Name = "ReadFasterToolStripMenuItem"
        Me.ReadFasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ReadFasterToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ReadFasterToolStripMenuItem.Text = "Read faster"
        '
        'ReadSlowerToolStripMenuItem
        '
        Me.ReadSlowerToolStripMenuItem.Image = My.Resources.Resources.smiley12
        Me.ReadSlowerToolStripMenuItem.Name = "ReadSlowerToolStripMenuItem"
        Me.ReadSlowerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.ReadSlowerToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ReadSlowerToolStripMenuItem.Text = "Read Slower"
        '
        'CloseReadingSpeedToolStripMenuItem
        '
        Me.CloseReadingSpeedToolStripMenuItem.Image = My.Resources.Resources.smiley2
        Me.CloseReadingSpeedToolStripMenuItem.Name = "CloseReadingSpeedToolStripMenuItem"
        Me.CloseReadingSpeedToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.CloseReadingSpeedToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseReadingSpeedToolStripMenuItem.Text = "Close Reading Speed"
        '
        'InterpretAsNumberlikeSaying911ToolStripMenuItem
        '
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem.Image = My.Resources.Resources.smiley9
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem.Name = "InterpretAsNumberlikeSaying911ToolStripMenuItem"
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.InterpretAsNumberlikeSaying911ToolStripMenuItem.Text = "Interpret as number digit"
        '
        'CloseInterpretAsNumberToolStripMenuItem
        '
        Me.CloseInterpretAsNumberToolStripMenuItem.Image = My.Resources.Resources.smiley10
        Me.CloseInterpretAsNumberToolStripMenuItem.Name = "CloseInterpretAsNumberToolStripMenuItem"
        Me.CloseInterpretAsNumberToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.CloseInterpretAsNumberToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseInterpretAsNumberToolStripMenuItem.Text = "Close number digit"
        '
        'CloseInterpretAsFractionToolStripMenuItem
        '
        Me.CloseInterpretAsFractionToolStripMenuItem.Image = My.Resources.Resources.smiley12
        Me.CloseInterpretAsFractionToolStripMenuItem.Name = "CloseInterpretAsFractionToolStripMenuItem"
        Me.CloseInterpretAsFractionToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseInterpretAsFractionToolStripMenuItem.Text = "Close interpret as fraction"
        '
        'InterpretAsFractionToolStripMenuItem
        '
        Me.InterpretAsFractionToolStripMenuItem.Image = My.Resources.Resources.smiley11
        Me.InterpretAsFractionToolStripMenuItem.Name = "InterpretAsFractionToolStripMenuItem"
        Me.InterpretAsFractionToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.InterpretAsFractionToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.InterpretAsFractionToolStripMenuItem.Text = "Interpret as fraction"
        '
        'ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem
        '
        Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.Image = My.Resources.Resources.smiley13
        Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.Name = "ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem"
        Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ProsodyCountourMakeTheVoiceSoundsLikeAVariationsOfToneToolStripMenuItem.Text = "Prosody Contour"
        '
        'CloseProsopdyToolStripMenuItem
        '
        Me.CloseProsopdyToolStripMenuItem.Image = My.Resources.Resources.smiley14
        Me.CloseProsopdyToolStripMenuItem.Name = "CloseProsopdyToolStripMenuItem"
        Me.CloseProsopdyToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.CloseProsopdyToolStripMenuItem.Text = "Close Prosopdy Contour"
        '
        'AdvancedSystemOptionsToolStripMenuItem
        '
        Me.AdvancedSystemOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckAvailableVoicesToolStripMenuItem, Me.CheckForCortanaVoicesToolStripMenuItem, Me.FindAndReplaceToolStripMenuItem})
        Me.AdvancedSystemOptionsToolStripMenuItem.Image = My.Resources.Resources.advancedSettings
        Me.AdvancedSystemOptionsToolStripMenuItem.Name = "AdvancedSystemOptionsToolStripMenuItem"
        Me.AdvancedSystemOptionsToolStripMenuItem.Size = New System.Drawing.Size(174, 20)
        Me.AdvancedSystemOptionsToolStripMenuItem.Text = "Advanced System Options"
        '
        'CheckAvailableVoicesToolStripMenuItem
        '
        Me.CheckAvailableVoicesToolStripMenuItem.Image = My.Resources.Resources.checkVoices
        Me.CheckAvailableVoicesToolStripMenuItem.Name = "CheckAvailableVoicesToolStripMenuItem"
        Me.CheckAvailableVoicesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.CheckAvailableVoicesToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CheckAvailableVoicesToolStripMenuItem.Text = "Check Available Voices"
        '
        'CheckForCortanaVoicesToolStripMenuItem
        '
        Me.CheckForCortanaVoicesToolStripMenuItem.Image = My.Resources.Resources.checkCortana
        Me.CheckForCortanaVoicesToolStripMenuItem.Name = "CheckForCortanaVoicesToolStripMenuItem"
        Me.CheckForCortanaVoicesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.CheckForCortanaVoicesToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CheckForCortanaVoicesToolStripMenuItem.Text = "Check for Cortana voices"
        '
        'FindAndReplaceToolStripMenuItem
        '
        Me.FindAndReplaceToolStripMenuItem.Image = My.Resources.Resources.searchNow
        Me.FindAndReplaceToolStripMenuItem.Name = "FindAndReplaceToolStripMenuItem"
        Me.FindAndReplaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindAndReplaceToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FindAndReplaceToolStripMenuItem.Text = "Find and Replace"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertImageToolStripMenuItem})
        Me.ImageToolStripMenuItem.Image = My.Resources.Resources.tux1
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'InsertImageToolStripMenuItem
        '
        Me.InsertImageToolStripMenuItem.Image = My.Resources.Resources.tux2
        Me.InsertImageToolStripMenuItem.Name = "InsertImageToolStripMenuItem"
        Me.InsertImageToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.InsertImageToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.InsertImageToolStripMenuItem.Text = "Insert image"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFont})
        Me.FontToolStripMenuItem.Image = My.Resources.Resources.fonts
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ChangeFont
        '
        Me.ChangeFont.Image = My.Resources.Resources.fonts
        Me.ChangeFont.Name = "ChangeFont"
        Me.ChangeFont.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ChangeFont.Size = New System.Drawing.Size(159, 22)
        Me.ChangeFont.Text = "Change font"
        '
        'flTxtFile
        '
        Me.flTxtFile.DefaultExt = "txt"
        '
        'trVolume
        '
        Me.trVolume.Location = New System.Drawing.Point(47, 334)
        Me.trVolume.Maximum = 100
        Me.trVolume.Minimum = 10
        Me.trVolume.Name = "trVolume"
        Me.trVolume.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trVolume.Size = New System.Drawing.Size(45, 114)
        Me.trVolume.TabIndex = 5
        Me.trVolume.TickFrequency = 10
        Me.trVolume.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.trVolume.Value = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 331)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Volume "
        '
        'SpeakToFile
        '
        Me.SpeakToFile.BackColor = System.Drawing.Color.Black
        Me.SpeakToFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpeakToFile.ForeColor = System.Drawing.Color.White
        Me.SpeakToFile.Location = New System.Drawing.Point(175, 478)
        Me.SpeakToFile.Name = "SpeakToFile"
        Me.SpeakToFile.Size = New System.Drawing.Size(76, 54)
        Me.SpeakToFile.TabIndex = 7
        Me.SpeakToFile.Text = "Speak to File"
        Me.SpeakToFile.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "MyVoice.wav"
        Me.SaveFileDialog1.Filter = "Wave (*.wav)|*.wav"
        '
        'InsertSilence
        '
        Me.InsertSilence.BackColor = System.Drawing.Color.Black
        Me.InsertSilence.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsertSilence.ForeColor = System.Drawing.Color.White
        Me.InsertSilence.Location = New System.Drawing.Point(9, 257)
        Me.InsertSilence.Name = "InsertSilence"
        Me.InsertSilence.Size = New System.Drawing.Size(118, 25)
        Me.InsertSilence.TabIndex = 11
        Me.InsertSilence.Text = "Insert Pause (500ms)"
        Me.InsertSilence.UseVisualStyleBackColor = False
        '
        'InCreaseVolume80
        '
        Me.InCreaseVolume80.BackColor = System.Drawing.Color.Black
        Me.InCreaseVolume80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InCreaseVolume80.ForeColor = System.Drawing.Color.White
        Me.InCreaseVolume80.Location = New System.Drawing.Point(9, 51)
        Me.InCreaseVolume80.Name = "InCreaseVolume80"
        Me.InCreaseVolume80.Size = New System.Drawing.Size(116, 23)
        Me.InCreaseVolume80.TabIndex = 12
        Me.InCreaseVolume80.Text = "Volume Level 80"
        Me.InCreaseVolume80.UseVisualStyleBackColor = False
        '
        'IncreaseVolume100
        '
        Me.IncreaseVolume100.BackColor = System.Drawing.Color.Black
        Me.IncreaseVolume100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IncreaseVolume100.ForeColor = System.Drawing.Color.White
        Me.IncreaseVolume100.Location = New System.Drawing.Point(9, 80)
        Me.IncreaseVolume100.Name = "IncreaseVolume100"
        Me.IncreaseVolume100.Size = New System.Drawing.Size(116, 23)
        Me.IncreaseVolume100.TabIndex = 13
        Me.IncreaseVolume100.Text = "Volume Level 100"
        Me.IncreaseVolume100.UseVisualStyleBackColor = False
        '
        'SetPitchMin2
        '
        Me.SetPitchMin2.BackColor = System.Drawing.Color.Black
        Me.SetPitchMin2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPitchMin2.ForeColor = System.Drawing.Color.White
        Me.SetPitchMin2.Location = New System.Drawing.Point(9, 138)
        Me.SetPitchMin2.Name = "SetPitchMin2"
        Me.SetPitchMin2.Size = New System.Drawing.Size(118, 23)
        Me.SetPitchMin2.TabIndex = 15
        Me.SetPitchMin2.Text = "Pitch -2"
        Me.SetPitchMin2.UseVisualStyleBackColor = False
        '
        'SetPitchPlus2
        '
        Me.SetPitchPlus2.BackColor = System.Drawing.Color.Black
        Me.SetPitchPlus2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPitchPlus2.ForeColor = System.Drawing.Color.White
        Me.SetPitchPlus2.Location = New System.Drawing.Point(9, 109)
        Me.SetPitchPlus2.Name = "SetPitchPlus2"
        Me.SetPitchPlus2.Size = New System.Drawing.Size(118, 23)
        Me.SetPitchPlus2.TabIndex = 16
        Me.SetPitchPlus2.Text = "Pitch +2"
        Me.SetPitchPlus2.UseVisualStyleBackColor = False
        '
        'CloseEmph
        '
        Me.CloseEmph.BackColor = System.Drawing.Color.Black
        Me.CloseEmph.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseEmph.ForeColor = System.Drawing.Color.White
        Me.CloseEmph.Location = New System.Drawing.Point(131, 22)
        Me.CloseEmph.Name = "CloseEmph"
        Me.CloseEmph.Size = New System.Drawing.Size(116, 23)
        Me.CloseEmph.TabIndex = 17
        Me.CloseEmph.Text = "close emphasize tag"
        Me.CloseEmph.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Black
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(131, 51)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(118, 52)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "Close Volume"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Black
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(133, 109)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(118, 52)
        Me.Button13.TabIndex = 21
        Me.Button13.Text = "Close Pitch"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'SelectVoice
        '
        Me.SelectVoice.Location = New System.Drawing.Point(0, 0)
        Me.SelectVoice.Multiline = True
        Me.SelectVoice.Name = "SelectVoice"
        Me.SelectVoice.ReadOnly = True
        Me.SelectVoice.Size = New System.Drawing.Size(104, 20)
        Me.SelectVoice.TabIndex = 23
        Me.SelectVoice.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1, Me.CutToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.UndoCtrlZToolStripMenuItem, Me.RedoCtrlYToolStripMenuItem, Me.SSMLOptionsToolStripMenuItem, Me.TextFormatToolStripMenuItem, Me.FindCtrlFToolStripMenuItem, Me.ReviewToolStripMenuItem, Me.SpellCheckerToolStripMenuItem, Me.InsertImageToolStripMenuItem1, Me.SpeakToolStripMenuItem, Me.ChangeFontToolStripMenuItem, Me.InsertBookmarkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(183, 312)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.copyText
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy Ctrl+C"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.cut
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.CutToolStripMenuItem1.Text = "Cut Ctrl+X"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.paste
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste Ctrl+V"
        '
        'UndoCtrlZToolStripMenuItem
        '
        Me.UndoCtrlZToolStripMenuItem.Image = My.Resources.Resources.undo
        Me.UndoCtrlZToolStripMenuItem.Name = "UndoCtrlZToolStripMenuItem"
        Me.UndoCtrlZToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.UndoCtrlZToolStripMenuItem.Text = "Undo Ctrl+Z"
        '
        'RedoCtrlYToolStripMenuItem
        '
        Me.RedoCtrlYToolStripMenuItem.Image = My.Resources.Resources.redo
        Me.RedoCtrlYToolStripMenuItem.Name = "RedoCtrlYToolStripMenuItem"
        Me.RedoCtrlYToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RedoCtrlYToolStripMenuItem.Text = "Redo Ctrl+Y"
        '
        'SSMLOptionsToolStripMenuItem
        '
        Me.SSMLOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertSilenceToolStripMenuItem, Me.InsertEmphasizeToolStripMenuItem1, Me.CloseEmphasizeTagToolStripMenuItem1, Me.SpellItToolStripMenuItem, Me.VolumeincreaseOrDecreaseToolStripMenuItem, Me.PitchhigherlowerVoiceToolStripMenuItem, Me.RateToolStripMenuItem, Me.InterpretAsNumberDigitToolStripMenuItem, Me.CloseNumberDigitToolStripMenuItem, Me.InterpretAsFranctionToolStripMenuItem})
        Me.SSMLOptionsToolStripMenuItem.Image = My.Resources.Resources.settings1
        Me.SSMLOptionsToolStripMenuItem.Name = "SSMLOptionsToolStripMenuItem"
        Me.SSMLOptionsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SSMLOptionsToolStripMenuItem.Text = "SSML options"
        '
        'InsertSilenceToolStripMenuItem
        '
        Me.InsertSilenceToolStripMenuItem.Image = My.Resources.Resources.smiley15
        Me.InsertSilenceToolStripMenuItem.Name = "InsertSilenceToolStripMenuItem"
        Me.InsertSilenceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.InsertSilenceToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.InsertSilenceToolStripMenuItem.Text = "Insert Pause (500ms)"
        '
        'InsertEmphasizeToolStripMenuItem1
        '
        Me.InsertEmphasizeToolStripMenuItem1.Image = My.Resources.Resources.smiley1
        Me.InsertEmphasizeToolStripMenuItem1.Name = "InsertEmphasizeToolStripMenuItem1"
        Me.InsertEmphasizeToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.InsertEmphasizeToolStripMenuItem1.Size = New System.Drawing.Size(245, 22)
        Me.InsertEmphasizeToolStripMenuItem1.Text = "Insert emphasize"
        '
        'CloseEmphasizeTagToolStripMenuItem1
        '
        Me.CloseEmphasizeTagToolStripMenuItem1.Image = My.Resources.Resources.smiley2
        Me.CloseEmphasizeTagToolStripMenuItem1.Name = "CloseEmphasizeTagToolStripMenuItem1"
        Me.CloseEmphasizeTagToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.CloseEmphasizeTagToolStripMenuItem1.Size = New System.Drawing.Size(245, 22)
        Me.CloseEmphasizeTagToolStripMenuItem1.Text = "Close emphasize tag"
        '
        'SpellItToolStripMenuItem
        '
        Me.SpellItToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpellWordsToolStripMenuItem, Me.CloseSpellWordsToolStripMenuItem})
        Me.SpellItToolStripMenuItem.Image = My.Resources.Resources.smiley3
        Me.SpellItToolStripMenuItem.Name = "SpellItToolStripMenuItem"
        Me.SpellItToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SpellItToolStripMenuItem.Text = "Spell it"
        '
        'SpellWordsToolStripMenuItem
        '
        Me.SpellWordsToolStripMenuItem.Image = My.Resources.Resources.smiley15
        Me.SpellWordsToolStripMenuItem.Name = "SpellWordsToolStripMenuItem"
        Me.SpellWordsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.SpellWordsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.SpellWordsToolStripMenuItem.Text = "Spell word(s)"
        '
        'CloseSpellWordsToolStripMenuItem
        '
        Me.CloseSpellWordsToolStripMenuItem.Image = My.Resources.Resources.smiley11
        Me.CloseSpellWordsToolStripMenuItem.Name = "CloseSpellWordsToolStripMenuItem"
        Me.CloseSpellWordsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.CloseSpellWordsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CloseSpellWordsToolStripMenuItem.Text = "Close spell word(s)"
        '
        'VolumeincreaseOrDecreaseToolStripMenuItem
        '
        Me.VolumeincreaseOrDecreaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetVolumeTo80ToolStripMenuItem, Me.SetVolumeTo100ToolStripMenuItem, Me.CloseVolumeToolStripMenuItem1})
        Me.VolumeincreaseOrDecreaseToolStripMenuItem.Image = My.Resources.Resources.smiley6
        Me.VolumeincreaseOrDecreaseToolStripMenuItem.Name = "VolumeincreaseOrDecreaseToolStripMenuItem"
        Me.VolumeincreaseOrDecreaseToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.VolumeincreaseOrDecreaseToolStripMenuItem.Text = "Volume (increase or decrease)"
        '
        'SetVolumeTo80ToolStripMenuItem
        '
        Me.SetVolumeTo80ToolStripMenuItem.Image = My.Resources.Resources.smiley15
        Me.SetVolumeTo80ToolStripMenuItem.Name = "SetVolumeTo80ToolStripMenuItem"
        Me.SetVolumeTo80ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.SetVolumeTo80ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SetVolumeTo80ToolStripMenuItem.Text = "Set Volume to 80"
        '
        'SetVolumeTo100ToolStripMenuItem
        '
        Me.SetVolumeTo100ToolStripMenuItem.Image = My.Resources.Resources.smiley3
        Me.SetVolumeTo100ToolStripMenuItem.Name = "SetVolumeTo100ToolStripMenuItem"
        Me.SetVolumeTo100ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.SetVolumeTo100ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SetVolumeTo100ToolStripMenuItem.Text = "Set Volume to 100"
        '
        'CloseVolumeToolStripMenuItem1
        '
        Me.CloseVolumeToolStripMenuItem1.Image = My.Resources.Resources.smiley4
        Me.CloseVolumeToolStripMenuItem1.Name = "CloseVolumeToolStripMenuItem1"
        Me.CloseVolumeToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.CloseVolumeToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.CloseVolumeToolStripMenuItem1.Text = "Close Volume"
        '
        'PitchhigherlowerVoiceToolStripMenuItem
        '
        Me.PitchhigherlowerVoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pitch2ToolStripMenuItem2, Me.Pitch2ToolStripMenuItem, Me.ClosePitchToolStripMenuItem1})
        Me.PitchhigherlowerVoiceToolStripMenuItem.Image = My.Resources.Resources.smiley11
        Me.PitchhigherlowerVoiceToolStripMenuItem.Name = "PitchhigherlowerVoiceToolStripMenuItem"
        Me.PitchhigherlowerVoiceToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.PitchhigherlowerVoiceToolStripMenuItem.Text = "Pitch (higher/lower voice)"
        '
        'Pitch2ToolStripMenuItem2
        '
        Me.Pitch2ToolStripMenuItem2.Image = My.Resources.Resources.smiley14
        Me.Pitch2ToolStripMenuItem2.Name = "Pitch2ToolStripMenuItem2"
        Me.Pitch2ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.Pitch2ToolStripMenuItem2.Size = New System.Drawing.Size(169, 22)
        Me.Pitch2ToolStripMenuItem2.Text = "Pitch +2"
        '
        'Pitch2ToolStripMenuItem
        '
        Me.Pitch2ToolStripMenuItem.Image = My.Resources.Resources.smiley2
        Me.Pitch2ToolStripMenuItem.Name = "Pitch2ToolStripMenuItem"
        Me.Pitch2ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.Pitch2ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Pitch2ToolStripMenuItem.Text = "Pitch -2"
        '
        'ClosePitchToolStripMenuItem1
        '
        Me.ClosePitchToolStripMenuItem1.Name = "ClosePitchToolStripMenuItem1"
        Me.ClosePitchToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.ClosePitchToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.ClosePitchToolStripMenuItem1.Text = "Close Pitch"
        '
        'RateToolStripMenuItem
        '
        Me.RateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.RateToolStripMenuItem.Image = My.Resources.Resources.smiley10
        Me.RateToolStripMenuItem.Name = "RateToolStripMenuItem"
        Me.RateToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.RateToolStripMenuItem.Text = "Rate (Read Faster/Slower)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.smiley1
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem2.Text = "Read faster"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.smiley12
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem3.Text = "Read Slower"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.smiley2
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem4.Text = "Close Reading Speed"
        '
        'InterpretAsNumberDigitToolStripMenuItem
        '
        Me.InterpretAsNumberDigitToolStripMenuItem.Image = My.Resources.Resources.smiley6
        Me.InterpretAsNumberDigitToolStripMenuItem.Name = "InterpretAsNumberDigitToolStripMenuItem"
        Me.InterpretAsNumberDigitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.InterpretAsNumberDigitToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.InterpretAsNumberDigitToolStripMenuItem.Text = "Interpret as number digit"
        '
        'CloseNumberDigitToolStripMenuItem
        '
        Me.CloseNumberDigitToolStripMenuItem.Image = My.Resources.Resources.smiley4
        Me.CloseNumberDigitToolStripMenuItem.Name = "CloseNumberDigitToolStripMenuItem"
        Me.CloseNumberDigitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.CloseNumberDigitToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.CloseNumberDigitToolStripMenuItem.Text = "Close number digit"
        '
        'InterpretAsFranctionToolStripMenuItem
        '
        Me.InterpretAsFranctionToolStripMenuItem.Image = My.Resources.Resources.smiley15
        Me.InterpretAsFranctionToolStripMenuItem.Name = "InterpretAsFranctionToolStripMenuItem"
        Me.InterpretAsFranctionToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.InterpretAsFranctionToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.InterpretAsFranctionToolStripMenuItem.Text = "Interpret as fraction"
        '
        'TextFormatToolStripMenuItem
        '
        Me.TextFormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoldToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.ItalicToolStripMenuItem1, Me.RegularnormalToolStripMenuItem, Me.CenterToolStripMenuItem, Me.TextAlignLeftToolStripMenuItem, Me.TextAlignRightToolStripMenuItem})
        Me.TextFormatToolStripMenuItem.Image = My.Resources.Resources.textformat
        Me.TextFormatToolStripMenuItem.Name = "TextFormatToolStripMenuItem"
        Me.TextFormatToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.TextFormatToolStripMenuItem.Text = "Text Format"
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.Image = My.Resources.Resources.bold
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BoldToolStripMenuItem.Text = "Bold"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = My.Resources.Resources.underline
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.UnderlineToolStripMenuItem.Text = "Underline"
        '
        'ItalicToolStripMenuItem1
        '
        Me.ItalicToolStripMenuItem1.Image = My.Resources.Resources.italic
        Me.ItalicToolStripMenuItem1.Name = "ItalicToolStripMenuItem1"
        Me.ItalicToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ItalicToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.ItalicToolStripMenuItem1.Text = "Italic"
        '
        'RegularnormalToolStripMenuItem
        '
        Me.RegularnormalToolStripMenuItem.Image = My.Resources.Resources.bold
        Me.RegularnormalToolStripMenuItem.Name = "RegularnormalToolStripMenuItem"
        Me.RegularnormalToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.RegularnormalToolStripMenuItem.Text = "Regular (normal)"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Image = My.Resources.Resources.bold
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CenterToolStripMenuItem.Text = "Center"
        '
        'TextAlignLeftToolStripMenuItem
        '
        Me.TextAlignLeftToolStripMenuItem.Image = My.Resources.Resources.bold
        Me.TextAlignLeftToolStripMenuItem.Name = "TextAlignLeftToolStripMenuItem"
        Me.TextAlignLeftToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.TextAlignLeftToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TextAlignLeftToolStripMenuItem.Text = "Text Align left"
        '
        'TextAlignRightToolStripMenuItem
        '
        Me.TextAlignRightToolStripMenuItem.Image = My.Resources.Resources.bold
        Me.TextAlignRightToolStripMenuItem.Name = "TextAlignRightToolStripMenuItem"
        Me.TextAlignRightToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TextAlignRightToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TextAlignRightToolStripMenuItem.Text = "Text Align right"
        '
        'FindCtrlFToolStripMenuItem
        '
        Me.FindCtrlFToolStripMenuItem.Image = My.Resources.Resources.searchNow
        Me.FindCtrlFToolStripMenuItem.Name = "FindCtrlFToolStripMenuItem"
        Me.FindCtrlFToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.FindCtrlFToolStripMenuItem.Text = "Find Ctrl+F"
        '
        'ReviewToolStripMenuItem
        '
        Me.ReviewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StrikeThroughToolStripMenuItem1, Me.AddCommentToolStripMenuItem})
        Me.ReviewToolStripMenuItem.Image = My.Resources.Resources.review
        Me.ReviewToolStripMenuItem.Name = "ReviewToolStripMenuItem"
        Me.ReviewToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ReviewToolStripMenuItem.Text = "Review (editor tools)"
        '
        'StrikeThroughToolStripMenuItem1
        '
        Me.StrikeThroughToolStripMenuItem1.Image = My.Resources.Resources.strikethrough
        Me.StrikeThroughToolStripMenuItem1.Name = "StrikeThroughToolStripMenuItem1"
        Me.StrikeThroughToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.StrikeThroughToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.StrikeThroughToolStripMenuItem1.Text = "Strike Through"
        '
        'AddCommentToolStripMenuItem
        '
        Me.AddCommentToolStripMenuItem.Image = My.Resources.Resources.comment
        Me.AddCommentToolStripMenuItem.Name = "AddCommentToolStripMenuItem"
        Me.AddCommentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.AddCommentToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AddCommentToolStripMenuItem.Text = "Insert Comment"
        '
        'SpellCheckerToolStripMenuItem
        '
        Me.SpellCheckerToolStripMenuItem.Image = My.Resources.Resources.spellChecker
        Me.SpellCheckerToolStripMenuItem.Name = "SpellCheckerToolStripMenuItem"
        Me.SpellCheckerToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SpellCheckerToolStripMenuItem.Text = "Spell checker"
        '
        'InsertImageToolStripMenuItem1
        '
        Me.InsertImageToolStripMenuItem1.Image = My.Resources.Resources.tux2
        Me.InsertImageToolStripMenuItem1.Name = "InsertImageToolStripMenuItem1"
        Me.InsertImageToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.InsertImageToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.InsertImageToolStripMenuItem1.Text = "Insert image"
        '
        'SpeakToolStripMenuItem
        '
        Me.SpeakToolStripMenuItem.Image = My.Resources.Resources.speak
        Me.SpeakToolStripMenuItem.Name = "SpeakToolStripMenuItem"
        Me.SpeakToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SpeakToolStripMenuItem.Text = "Speak selected text"
        '
        'ChangeFontToolStripMenuItem
        '
        Me.ChangeFontToolStripMenuItem.Image = My.Resources.Resources.fonts
        Me.ChangeFontToolStripMenuItem.Name = "ChangeFontToolStripMenuItem"
        Me.ChangeFontToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ChangeFontToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ChangeFontToolStripMenuItem.Text = "Change Font"
        '
        'InsertBookmarkToolStripMenuItem
        '
        Me.InsertBookmarkToolStripMenuItem.Image = My.Resources.Resources.checkCortana
        Me.InsertBookmarkToolStripMenuItem.Name = "InsertBookmarkToolStripMenuItem"
        Me.InsertBookmarkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.InsertBookmarkToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.InsertBookmarkToolStripMenuItem.Text = "Insert bookmark"
        '
        'StopVoice
        '
        Me.StopVoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopVoice.ForeColor = System.Drawing.Color.White
        Me.StopVoice.Location = New System.Drawing.Point(198, 448)
        Me.StopVoice.Name = "StopVoice"
        Me.StopVoice.Size = New System.Drawing.Size(53, 23)
        Me.StopVoice.TabIndex = 30
        Me.StopVoice.Text = "Stop"
        Me.StopVoice.UseVisualStyleBackColor = True
        '
        'ReadFaster
        '
        Me.ReadFaster.BackColor = System.Drawing.Color.Black
        Me.ReadFaster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReadFaster.ForeColor = System.Drawing.Color.White
        Me.ReadFaster.Location = New System.Drawing.Point(9, 167)
        Me.ReadFaster.Name = "ReadFaster"
        Me.ReadFaster.Size = New System.Drawing.Size(118, 24)
        Me.ReadFaster.TabIndex = 31
        Me.ReadFaster.Text = "Read Faster"
        Me.ReadFaster.UseVisualStyleBackColor = False
        '
        'ReadFasterClose
        '
        Me.ReadFasterClose.BackColor = System.Drawing.Color.Black
        Me.ReadFasterClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReadFasterClose.ForeColor = System.Drawing.Color.White
        Me.ReadFasterClose.Location = New System.Drawing.Point(133, 167)
        Me.ReadFasterClose.Name = "ReadFasterClose"
        Me.ReadFasterClose.Size = New System.Drawing.Size(118, 54)
        Me.ReadFasterClose.TabIndex = 32
        Me.ReadFasterClose.Text = "Close Reading Speed"
        Me.ReadFasterClose.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "SSML options"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(7, 289)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Voice:"
        '
        'StartTalking
        '
        Me.StartTalking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartTalking.ForeColor = System.Drawing.Color.White
        Me.StartTalking.Location = New System.Drawing.Point(9, 448)
        Me.StartTalking.Name = "StartTalking"
        Me.StartTalking.Size = New System.Drawing.Size(58, 23)
        Me.StartTalking.TabIndex = 35
        Me.StartTalking.Text = "Speak"
        Me.StartTalking.UseVisualStyleBackColor = True
        '
        'InsertPause
        '
        Me.InsertPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsertPause.ForeColor = System.Drawing.Color.White
        Me.InsertPause.Location = New System.Drawing.Point(73, 448)
        Me.InsertPause.Name = "InsertPause"
        Me.InsertPause.Size = New System.Drawing.Size(52, 23)
        Me.InsertPause.TabIndex = 36
        Me.InsertPause.Text = "Pause"
        Me.InsertPause.UseVisualStyleBackColor = True
        '
        'ResumeVoice
        '
        Me.ResumeVoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResumeVoice.ForeColor = System.Drawing.Color.White
        Me.ResumeVoice.Location = New System.Drawing.Point(130, 448)
        Me.ResumeVoice.Name = "ResumeVoice"
        Me.ResumeVoice.Size = New System.Drawing.Size(62, 23)
        Me.ResumeVoice.TabIndex = 37
        Me.ResumeVoice.Text = "Resume"
        Me.ResumeVoice.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(10, 600)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(239, 148)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 38
        '
        'SpeakSelectedText
        '
        Me.SpeakSelectedText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpeakSelectedText.ForeColor = System.Drawing.Color.White
        Me.SpeakSelectedText.Location = New System.Drawing.Point(8, 477)
        Me.SpeakSelectedText.Name = "SpeakSelectedText"
        Me.SpeakSelectedText.Size = New System.Drawing.Size(75, 55)
        Me.SpeakSelectedText.TabIndex = 39
        Me.SpeakSelectedText.Text = "Speak selected text"
        Me.SpeakSelectedText.UseVisualStyleBackColor = True
        '
        'TxtInProgressBar
        '
        Me.TxtInProgressBar.BackColor = System.Drawing.Color.Black
        Me.TxtInProgressBar.Location = New System.Drawing.Point(49, 551)
        Me.TxtInProgressBar.Name = "TxtInProgressBar"
        Me.TxtInProgressBar.Size = New System.Drawing.Size(193, 23)
        Me.TxtInProgressBar.TabIndex = 40
        Me.TxtInProgressBar.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'StopWatch
        '
        Me.StopWatch.AutoSize = True
        Me.StopWatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopWatch.ForeColor = System.Drawing.Color.White
        Me.StopWatch.Location = New System.Drawing.Point(131, 580)
        Me.StopWatch.Name = "StopWatch"
        Me.StopWatch.Size = New System.Drawing.Size(39, 13)
        Me.StopWatch.TabIndex = 42
        Me.StopWatch.Text = "Clock"
        '
        'StartFromCursor
        '
        Me.StartFromCursor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartFromCursor.ForeColor = System.Drawing.Color.White
        Me.StartFromCursor.Location = New System.Drawing.Point(94, 478)
        Me.StartFromCursor.Name = "StartFromCursor"
        Me.StartFromCursor.Size = New System.Drawing.Size(75, 54)
        Me.StartFromCursor.TabIndex = 45
        Me.StartFromCursor.Text = "Speak from Cursor"
        Me.StartFromCursor.UseVisualStyleBackColor = True
        '
        'RemoteControl
        '
        Me.RemoteControl.BackColor = System.Drawing.Color.Black
        Me.RemoteControl.Controls.Add(Me.reopenLastEbook)
        Me.RemoteControl.Controls.Add(Me.cortana_panel)
        Me.RemoteControl.Controls.Add(Me.ForceSSML)
        Me.RemoteControl.Controls.Add(Me.txtSignature)
        Me.RemoteControl.Controls.Add(Me.BookMarks)
        Me.RemoteControl.Controls.Add(Me.ClearHistory)
        Me.RemoteControl.Controls.Add(Me.txtConfiguration)
        Me.RemoteControl.Controls.Add(Me.txtSafeFile)
        Me.RemoteControl.Controls.Add(Me.btnCloseSPellIt)
        Me.RemoteControl.Controls.Add(Me.btnSpellIt)
        Me.RemoteControl.Controls.Add(Me.btnReadSlower)
        Me.RemoteControl.Controls.Add(Me.VolumeLevel)
        Me.RemoteControl.Controls.Add(Me.EncodeText)
        Me.RemoteControl.Controls.Add(Me.CurrentSpeed)
        Me.RemoteControl.Controls.Add(Me.PictureBox1)
        Me.RemoteControl.Controls.Add(Me.RateBar1)
        Me.RemoteControl.Controls.Add(Me.TxtReplace)
        Me.RemoteControl.Controls.Add(Me.Label3)
        Me.RemoteControl.Controls.Add(Me.Label1)
        Me.RemoteControl.Controls.Add(Me.Label4)
        Me.RemoteControl.Controls.Add(Me.StopWatch)
        Me.RemoteControl.Controls.Add(Me.StartFromCursor)
        Me.RemoteControl.Controls.Add(Me.TxtInProgressBar)
        Me.RemoteControl.Controls.Add(InsertEmph)
        Me.RemoteControl.Controls.Add(Me.ListBox1)
        Me.RemoteControl.Controls.Add(Me.CloseEmph)
        Me.RemoteControl.Controls.Add(Me.SpeakSelectedText)
        Me.RemoteControl.Controls.Add(Me.InCreaseVolume80)
        Me.RemoteControl.Controls.Add(Me.Button10)
        Me.RemoteControl.Controls.Add(Me.StopVoice)
        Me.RemoteControl.Controls.Add(Me.ResumeVoice)
        Me.RemoteControl.Controls.Add(Me.IncreaseVolume100)
        Me.RemoteControl.Controls.Add(Me.InsertPause)
        Me.RemoteControl.Controls.Add(Me.SetPitchPlus2)
        Me.RemoteControl.Controls.Add(Me.StartTalking)
        Me.RemoteControl.Controls.Add(Me.SetPitchMin2)
        Me.RemoteControl.Controls.Add(Me.SpeakToFile)
        Me.RemoteControl.Controls.Add(Me.Label5)
        Me.RemoteControl.Controls.Add(Me.Button13)
        Me.RemoteControl.Controls.Add(Me.trVolume)
        Me.RemoteControl.Controls.Add(Me.Label2)
        Me.RemoteControl.Controls.Add(Me.SelectVoice)
        Me.RemoteControl.Controls.Add(Me.ReadFaster)
        Me.RemoteControl.Controls.Add(Me.ReadFasterClose)
        Me.RemoteControl.Controls.Add(Me.cmbVoices)
        Me.RemoteControl.Controls.Add(Me.InsertSilence)
        Me.RemoteControl.Dock = System.Windows.Forms.DockStyle.Left
        Me.RemoteControl.ForeColor = System.Drawing.Color.White
        Me.RemoteControl.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RemoteControl.Location = New System.Drawing.Point(1, 24)
        Me.RemoteControl.Name = "RemoteControl"
        Me.RemoteControl.Size = New System.Drawing.Size(271, 769)
        Me.RemoteControl.TabIndex = 46
        Me.RemoteControl.TabStop = False
        '
        'reopenLastEbook
        '
        Me.reopenLastEbook.AutoSize = True
        Me.reopenLastEbook.Location = New System.Drawing.Point(8, 538)
        Me.reopenLastEbook.Name = "reopenLastEbook"
        Me.reopenLastEbook.Size = New System.Drawing.Size(117, 17)
        Me.reopenLastEbook.TabIndex = 63
        Me.reopenLastEbook.Text = "Reopen last eBook"
        Me.reopenLastEbook.UseVisualStyleBackColor = True
        '
        'cortana_panel
        '
        Me.cortana_panel.Location = New System.Drawing.Point(123, 33)
        Me.cortana_panel.Name = "cortana_panel"
        Me.cortana_panel.Size = New System.Drawing.Size(91, 52)
        Me.cortana_panel.TabIndex = 60
        Me.cortana_panel.Visible = False
        '
        'ForceSSML
        '
        Me.ForceSSML.AutoSize = True
        Me.ForceSSML.Location = New System.Drawing.Point(11, 746)
        Me.ForceSSML.Name = "ForceSSML"
        Me.ForceSSML.Size = New System.Drawing.Size(110, 17)
        Me.ForceSSML.TabIndex = 61
        Me.ForceSSML.Text = "Force Pure SSML"
        Me.ForceSSML.UseVisualStyleBackColor = True
        Me.ForceSSML.Visible = False
        '
        'txtSignature
        '
        Me.txtSignature.Location = New System.Drawing.Point(0, 0)
        Me.txtSignature.Multiline = True
        Me.txtSignature.Name = "txtSignature"
        Me.txtSignature.ReadOnly = True
        Me.txtSignature.Size = New System.Drawing.Size(15, 11)
        Me.txtSignature.TabIndex = 60
        Me.txtSignature.Visible = False
        '
        'BookMarks
        '
        Me.BookMarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BookMarks.HorizontalScrollbar = True
        Me.BookMarks.ItemHeight = 16
        Me.BookMarks.Location = New System.Drawing.Point(5, 22)
        Me.BookMarks.Name = "BookMarks"
        Me.BookMarks.ScrollAlwaysVisible = True
        Me.BookMarks.Size = New System.Drawing.Size(260, 260)
        Me.BookMarks.TabIndex = 57
        Me.BookMarks.Visible = False
        '
        'ClearHistory
        '
        Me.ClearHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearHistory.ForeColor = System.Drawing.Color.White
        Me.ClearHistory.Location = New System.Drawing.Point(49, 575)
        Me.ClearHistory.Name = "ClearHistory"
        Me.ClearHistory.Size = New System.Drawing.Size(76, 23)
        Me.ClearHistory.TabIndex = 56
        Me.ClearHistory.Text = "Clear history"
        Me.ClearHistory.UseVisualStyleBackColor = True
        '
        'txtConfiguration
        '
        Me.txtConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.txtConfiguration.Name = "txtConfiguration"
        Me.txtConfiguration.ReadOnly = True
        Me.txtConfiguration.Size = New System.Drawing.Size(15, 20)
        Me.txtConfiguration.TabIndex = 54
        Me.txtConfiguration.Visible = False
        '
        'txtSafeFile
        '
        Me.txtSafeFile.Location = New System.Drawing.Point(0, 0)
        Me.txtSafeFile.Name = "txtSafeFile"
        Me.txtSafeFile.ReadOnly = True
        Me.txtSafeFile.Size = New System.Drawing.Size(15, 20)
        Me.txtSafeFile.TabIndex = 53
        Me.txtSafeFile.Visible = False
        '
        'btnCloseSPellIt
        '
        Me.btnCloseSPellIt.BackColor = System.Drawing.Color.Black
        Me.btnCloseSPellIt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseSPellIt.ForeColor = System.Drawing.Color.White
        Me.btnCloseSPellIt.Location = New System.Drawing.Point(133, 227)
        Me.btnCloseSPellIt.Name = "btnCloseSPellIt"
        Me.btnCloseSPellIt.Size = New System.Drawing.Size(118, 24)
        Me.btnCloseSPellIt.TabIndex = 52
        Me.btnCloseSPellIt.Text = "Close Spell it"
        Me.btnCloseSPellIt.UseVisualStyleBackColor = False
        '
        'btnSpellIt
        '
        Me.btnSpellIt.BackColor = System.Drawing.Color.Black
        Me.btnSpellIt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpellIt.ForeColor = System.Drawing.Color.White
        Me.btnSpellIt.Location = New System.Drawing.Point(9, 227)
        Me.btnSpellIt.Name = "btnSpellIt"
        Me.btnSpellIt.Size = New System.Drawing.Size(118, 24)
        Me.btnSpellIt.TabIndex = 51
        Me.btnSpellIt.Text = "Spell it"
        Me.btnSpellIt.UseVisualStyleBackColor = False
        '
        'btnReadSlower
        '
        Me.btnReadSlower.BackColor = System.Drawing.Color.Black
        Me.btnReadSlower.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadSlower.ForeColor = System.Drawing.Color.White
        Me.btnReadSlower.Location = New System.Drawing.Point(9, 197)
        Me.btnReadSlower.Name = "btnReadSlower"
        Me.btnReadSlower.Size = New System.Drawing.Size(118, 24)
        Me.btnReadSlower.TabIndex = 50
        Me.btnReadSlower.Text = "Read Slower"
        Me.btnReadSlower.UseVisualStyleBackColor = False
        '
        'VolumeLevel
        '
        Me.VolumeLevel.AutoSize = True
        Me.VolumeLevel.ForeColor = System.Drawing.Color.White
        Me.VolumeLevel.Location = New System.Drawing.Point(54, 331)
        Me.VolumeLevel.Name = "VolumeLevel"
        Me.VolumeLevel.Size = New System.Drawing.Size(38, 13)
        Me.VolumeLevel.TabIndex = 49
        Me.VolumeLevel.Text = "Speed"
        '
        'EncodeText
        '
        Me.EncodeText.AcceptsTab = True
        Me.EncodeText.BackColor = System.Drawing.Color.White
        Me.EncodeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EncodeText.ForeColor = System.Drawing.Color.Black
        Me.EncodeText.Location = New System.Drawing.Point(0, 0)
        Me.EncodeText.Name = "EncodeText"
        Me.EncodeText.Size = New System.Drawing.Size(15, 15)
        Me.EncodeText.TabIndex = 54
        Me.EncodeText.Text = ""
        Me.EncodeText.Visible = False
        '
        'CurrentSpeed
        '
        Me.CurrentSpeed.AutoSize = True
        Me.CurrentSpeed.ForeColor = System.Drawing.Color.White
        Me.CurrentSpeed.Location = New System.Drawing.Point(162, 331)
        Me.CurrentSpeed.Name = "CurrentSpeed"
        Me.CurrentSpeed.Size = New System.Drawing.Size(38, 13)
        Me.CurrentSpeed.TabIndex = 48
        Me.CurrentSpeed.Text = "Speed"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'RateBar1
        '
        Me.RateBar1.BackColor = System.Drawing.Color.Black
        Me.RateBar1.LargeChange = 1
        Me.RateBar1.Location = New System.Drawing.Point(147, 337)
        Me.RateBar1.Minimum = -10
        Me.RateBar1.Name = "RateBar1"
        Me.RateBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.RateBar1.Size = New System.Drawing.Size(45, 111)
        Me.RateBar1.TabIndex = 47
        Me.RateBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TxtReplace
        '
        Me.TxtReplace.AcceptsTab = True
        Me.TxtReplace.AutoWordSelection = True
        Me.TxtReplace.EnableAutoDragDrop = True
        Me.TxtReplace.Location = New System.Drawing.Point(0, 0)
        Me.TxtReplace.Name = "TxtReplace"
        Me.TxtReplace.ReadOnly = True
        Me.TxtReplace.Size = New System.Drawing.Size(15, 15)
        Me.TxtReplace.TabIndex = 48
        Me.TxtReplace.Text = ""
        Me.TxtReplace.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(120, 331)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Rate"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 580)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "File list"
        '
        'CortanaReg
        '
        Me.CortanaReg.AcceptsReturn = True
        Me.CortanaReg.AcceptsTab = True
        Me.CortanaReg.BackColor = System.Drawing.Color.DodgerBlue
        Me.CortanaReg.ForeColor = System.Drawing.Color.White
        Me.CortanaReg.Location = New System.Drawing.Point(197, 128)
        Me.CortanaReg.Multiline = True
        Me.CortanaReg.Name = "CortanaReg"
        Me.CortanaReg.ReadOnly = True
        Me.CortanaReg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CortanaReg.Size = New System.Drawing.Size(531, 268)
        Me.CortanaReg.TabIndex = 47
        Me.CortanaReg.Visible = False
        '
        'btnPageSetup
        '
        Me.btnPageSetup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPageSetup.ForeColor = System.Drawing.Color.Black
        Me.btnPageSetup.Location = New System.Drawing.Point(1200, 2)
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(75, 23)
        Me.btnPageSetup.TabIndex = 50
        Me.btnPageSetup.Text = "Page Setup"
        Me.btnPageSetup.UseVisualStyleBackColor = False
        Me.btnPageSetup.Visible = False
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintPreview.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPreview.Location = New System.Drawing.Point(1281, 3)
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(113, 23)
        Me.btnPrintPreview.TabIndex = 51
        Me.btnPrintPreview.Text = "Print Preview"
        Me.btnPrintPreview.UseVisualStyleBackColor = False
        Me.btnPrintPreview.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Location = New System.Drawing.Point(936, -21)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 52
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        Me.btnPrint.Visible = False
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Document = Me.PrintDocument1
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'Spelling1
        '
        Me.Spelling1.Dictionary = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(697, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 18)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Zoom"
        '
        'txtZoomSize
        '
        Me.txtZoomSize.FormattingEnabled = True
        Me.txtZoomSize.Location = New System.Drawing.Point(755, 2)
        Me.txtZoomSize.Name = "txtZoomSize"
        Me.txtZoomSize.Size = New System.Drawing.Size(176, 21)
        Me.txtZoomSize.TabIndex = 59
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Wait)
        Me.Panel1.Controls.Add(Me.ReadText)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(272, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1327, 769)
        Me.Panel1.TabIndex = 60
        '
        'Wait
        '
        Me.Wait.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Wait.BackColor = System.Drawing.Color.Black
        Me.Wait.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wait.Controls.Add(Me.WaitDocumentLoading)
        Me.Wait.Controls.Add(Me.WaitLabel)
        Me.Wait.Controls.Add(Me.CortanaReg)
        Me.Wait.Location = New System.Drawing.Point(6, 8)
        Me.Wait.Name = "Wait"
        Me.Wait.Size = New System.Drawing.Size(660, 427)
        Me.Wait.TabIndex = 59
        Me.Wait.Visible = False
        '
        'WaitDocumentLoading
        '
        Me.WaitDocumentLoading.BackColor = System.Drawing.Color.DarkGray
        Me.WaitDocumentLoading.BackgroundImage = My.Resources.Resources.computeruser
        Me.WaitDocumentLoading.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WaitDocumentLoading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WaitDocumentLoading.Dock = System.Windows.Forms.DockStyle.Top
        Me.WaitDocumentLoading.InitialImage = My.Resources.Resources.preloader02
        Me.WaitDocumentLoading.Location = New System.Drawing.Point(0, 0)
        Me.WaitDocumentLoading.Name = "WaitDocumentLoading"
        Me.WaitDocumentLoading.Size = New System.Drawing.Size(656, 327)
        Me.WaitDocumentLoading.TabIndex = 58
        Me.WaitDocumentLoading.TabStop = False
        Me.WaitDocumentLoading.Visible = False
        '
        'WaitLabel
        '
        Me.WaitLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaitLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitLabel.Location = New System.Drawing.Point(11, 330)
        Me.WaitLabel.Name = "WaitLabel"
        Me.WaitLabel.Size = New System.Drawing.Size(642, 82)
        Me.WaitLabel.TabIndex = 59
        Me.WaitLabel.Text = "Please hold while I'm loading your document"
        '
        'ReadText
        '
        Me.ReadText.AcceptsTab = True
        Me.ReadText.AutoWordSelection = True
        Me.ReadText.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ReadText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReadText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadText.ForeColor = System.Drawing.Color.Black
        Me.ReadText.Location = New System.Drawing.Point(0, 0)
        Me.ReadText.Margin = New System.Windows.Forms.Padding(34, 15, 15, 30)
        Me.ReadText.Name = "ReadText"
        Me.ReadText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReadText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.ReadText.ShowSelectionMargin = True
        Me.ReadText.Size = New System.Drawing.Size(1327, 769)
        Me.ReadText.TabIndex = 53
        Me.ReadText.Text = ""
        '
        'FontDialog1
        '
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.ShowColor = True
        Me.FontDialog1.ShowHelp = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'totalWords
        '
        Me.totalWords.AutoSize = True
        Me.totalWords.BackColor = System.Drawing.Color.White
        Me.totalWords.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalWords.ForeColor = System.Drawing.Color.Black
        Me.totalWords.Location = New System.Drawing.Point(1189, 2)
        Me.totalWords.Name = "totalWords"
        Me.totalWords.Size = New System.Drawing.Size(86, 20)
        Me.totalWords.TabIndex = 61
        Me.totalWords.Text = "total words"
        '
        'time2Read
        '
        Me.time2Read.AutoSize = True
        Me.time2Read.BackColor = System.Drawing.Color.White
        Me.time2Read.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.time2Read.ForeColor = System.Drawing.Color.Black
        Me.time2Read.Location = New System.Drawing.Point(509, 2)
        Me.time2Read.Name = "time2Read"
        Me.time2Read.Size = New System.Drawing.Size(74, 20)
        Me.time2Read.TabIndex = 62
        Me.time2Read.Text = "total time"
        '
        'stopwatchTimer
        '
        Me.stopwatchTimer.AutoSize = True
        Me.stopwatchTimer.BackColor = System.Drawing.Color.White
        Me.stopwatchTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopwatchTimer.ForeColor = System.Drawing.Color.Black
        Me.stopwatchTimer.Location = New System.Drawing.Point(937, 2)
        Me.stopwatchTimer.Name = "stopwatchTimer"
        Me.stopwatchTimer.Size = New System.Drawing.Size(74, 20)
        Me.stopwatchTimer.TabIndex = 63
        Me.stopwatchTimer.Text = "total time"
        '
        'SimpleTTSBindingSource
        '
        Me.SimpleTTSBindingSource.DataSource = GetType(TTS.SimpleTTS)
        '
        'SimpleTTS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1599, 793)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.stopwatchTimer)
        Me.Controls.Add(Me.time2Read)
        Me.Controls.Add(Me.totalWords)
        Me.Controls.Add(Me.btnPageSetup)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnPrintPreview)
        Me.Controls.Add(Me.txtZoomSize)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RemoteControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.White
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "SimpleTTS"
        Me.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TTS++"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.trVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.RemoteControl.ResumeLayout(False)
        Me.RemoteControl.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Wait.ResumeLayout(False)
        Me.Wait.PerformLayout()
        CType(Me.WaitDocumentLoading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleTTSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AddCommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedSystemOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckAvailableVoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForCortanaVoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseEmphasizeTagToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseNumberDigitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClosePitchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseReadingSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseSpellWordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseVolumeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CortanaReg As System.Windows.Forms.TextBox
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAndReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertEmphasizeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertSilenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterpretAsFranctionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterpretAsNumberDigitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pitch2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pitch2ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PitchhigherlowerVoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoCtrlYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegularnormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSMLOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetVolumeTo100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetVolumeTo80ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeakToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellItToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellWordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrikeThroughToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoCtrlZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeincreaseOrDecreaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPageSetup As System.Windows.Forms.Button
    Friend WithEvents cortana_panel As System.Windows.Forms.Panel
    Friend WithEvents reopenLastEbook As System.Windows.Forms.CheckBox
End Class
