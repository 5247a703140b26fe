<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cMnu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.cMnuCut = New System.Windows.Forms.ToolStripMenuItem
        Me.cMnuCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cMnuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.cMnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.cMnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.cMnuSelectNone = New System.Windows.Forms.ToolStripMenuItem
        Me.cMnuSelectAt = New System.Windows.Forms.ToolStripMenuItem
        Me.txtPad = New System.Windows.Forms.TextBox
        Me.pSetup = New System.Windows.Forms.PageSetupDialog
        Me.pDLG = New System.Windows.Forms.PrintDialog
        Me.pPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.pDocument = New System.Drawing.Printing.PrintDocument
        Me.ts = New System.Windows.Forms.ToolStrip
        Me.tsBtnNew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnOpen = New System.Windows.Forms.ToolStripButton
        Me.tsBtnSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnCut = New System.Windows.Forms.ToolStripButton
        Me.tsBtnCopy = New System.Windows.Forms.ToolStripButton
        Me.tsBtnPaste = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnUndo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnFont = New System.Windows.Forms.ToolStripButton
        Me.tsBtnTimeDate = New System.Windows.Forms.ToolStripButton
        Me.ss = New System.Windows.Forms.StatusStrip
        Me.ssCursorPosition = New System.Windows.Forms.ToolStripStatusLabel
        Me.ssCurrentLine = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsTotalLines = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsTotalCharacters = New System.Windows.Forms.ToolStripStatusLabel
        Me.ms = New System.Windows.Forms.MenuStrip
        Me.msMnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsMnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPageSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMinimize = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsMnuCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuFind = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuFindNext = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuReplace = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuGoto = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuCharacterPosition = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuLineNumber = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuSelectAt = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuSelectNone = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuDateTime = New System.Windows.Forms.ToolStripMenuItem
        Me.tsView = New System.Windows.Forms.ToolStripMenuItem
        Me.tsViewStatusbar = New System.Windows.Forms.ToolStripMenuItem
        Me.tsViewToolbar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.tsMnuViewCustomRightClick = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuFormat = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuCasing = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuUpperCasing = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuNormalCasing = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuLowerCasing = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuAlign = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuLeft = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuCenter = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuRight = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.msMnuFont = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuAllowEnter = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuAllowTab = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.tsWordWrap = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cMnu.SuspendLayout()
        Me.ts.SuspendLayout()
        Me.ss.SuspendLayout()
        Me.ms.SuspendLayout()
        Me.SuspendLayout()
        '
        'cMnu
        '
        Me.cMnu.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmUndo, Me.ToolStripMenuItem13, Me.cMnuCut, Me.cMnuCopy, Me.cMnuPaste, Me.ToolStripMenuItem9, Me.cMnuDelete, Me.ToolStripMenuItem10, Me.cMnuSelectAll, Me.cMnuSelectNone, Me.cMnuSelectAt})
        Me.cMnu.Name = "cMnu"
        Me.cMnu.Size = New System.Drawing.Size(138, 198)
        '
        'cmUndo
        '
        Me.cmUndo.Name = "cmUndo"
        Me.cmUndo.Size = New System.Drawing.Size(137, 22)
        Me.cmUndo.Text = "Undo"
        Me.cmUndo.ToolTipText = "Click to Undo the previous change to the document."
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(134, 6)
        '
        'cMnuCut
        '
        Me.cMnuCut.Name = "cMnuCut"
        Me.cMnuCut.Size = New System.Drawing.Size(137, 22)
        Me.cMnuCut.Text = "Cut"
        '
        'cMnuCopy
        '
        Me.cMnuCopy.Name = "cMnuCopy"
        Me.cMnuCopy.Size = New System.Drawing.Size(137, 22)
        Me.cMnuCopy.Text = "Copy"
        '
        'cMnuPaste
        '
        Me.cMnuPaste.Name = "cMnuPaste"
        Me.cMnuPaste.Size = New System.Drawing.Size(137, 22)
        Me.cMnuPaste.Text = "Paste"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(134, 6)
        '
        'cMnuDelete
        '
        Me.cMnuDelete.Name = "cMnuDelete"
        Me.cMnuDelete.Size = New System.Drawing.Size(137, 22)
        Me.cMnuDelete.Text = "Delete"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(134, 6)
        '
        'cMnuSelectAll
        '
        Me.cMnuSelectAll.Name = "cMnuSelectAll"
        Me.cMnuSelectAll.Size = New System.Drawing.Size(137, 22)
        Me.cMnuSelectAll.Text = "Select All"
        '
        'cMnuSelectNone
        '
        Me.cMnuSelectNone.Name = "cMnuSelectNone"
        Me.cMnuSelectNone.Size = New System.Drawing.Size(137, 22)
        Me.cMnuSelectNone.Text = "Select None"
        '
        'cMnuSelectAt
        '
        Me.cMnuSelectAt.Name = "cMnuSelectAt"
        Me.cMnuSelectAt.Size = New System.Drawing.Size(137, 22)
        Me.cMnuSelectAt.Text = "Select At..."
        '
        'txtPad
        '
        Me.txtPad.AcceptsReturn = True
        Me.txtPad.AcceptsTab = True
        Me.txtPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPad.Location = New System.Drawing.Point(0, 24)
        Me.txtPad.MaxLength = 1999999999
        Me.txtPad.Multiline = True
        Me.txtPad.Name = "txtPad"
        Me.txtPad.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPad.ShortcutsEnabled = False
        Me.txtPad.Size = New System.Drawing.Size(953, 554)
        Me.txtPad.TabIndex = 4
        '
        'pDLG
        '
        Me.pDLG.UseEXDialog = True
        '
        'pPreview
        '
        Me.pPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.pPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.pPreview.Enabled = True
        Me.pPreview.Icon = CType(resources.GetObject("pPreview.Icon"), System.Drawing.Icon)
        Me.pPreview.Name = "PrintPreviewDialog1"
        Me.pPreview.Visible = False
        '
        'ts
        '
        Me.ts.AllowItemReorder = True
        Me.ts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ts.BackgroundImage = My.Resources.Resources.menu_blue
        Me.ts.ContextMenuStrip = Me.cMnu
        Me.ts.Dock = System.Windows.Forms.DockStyle.None
        Me.ts.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnNew, Me.ToolStripButton4, Me.tsBtnOpen, Me.tsBtnSave, Me.ToolStripSeparator1, Me.tsBtnCut, Me.tsBtnCopy, Me.tsBtnPaste, Me.ToolStripSeparator2, Me.tsBtnUndo, Me.ToolStripSplitButton1, Me.tsBtnFont, Me.tsBtnTimeDate})
        Me.ts.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ts.Location = New System.Drawing.Point(427, 1)
        Me.ts.Name = "ts"
        Me.ts.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ts.Size = New System.Drawing.Size(527, 23)
        Me.ts.TabIndex = 2
        Me.ts.Text = "ToolStrip1"
        '
        'tsBtnNew
        '
        Me.tsBtnNew.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnNew.Image = My.Resources.Resources.Document_Generic_32x32
        Me.tsBtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnNew.Name = "tsBtnNew"
        Me.tsBtnNew.Size = New System.Drawing.Size(50, 20)
        Me.tsBtnNew.Text = "New"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(6, 23)
        '
        'tsBtnOpen
        '
        Me.tsBtnOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnOpen.Image = My.Resources.Resources.folder_document_24x24
        Me.tsBtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnOpen.Name = "tsBtnOpen"
        Me.tsBtnOpen.Size = New System.Drawing.Size(53, 20)
        Me.tsBtnOpen.Text = "Open"
        Me.tsBtnOpen.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'tsBtnSave
        '
        Me.tsBtnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnSave.Image = My.Resources.Resources.Save_16x16
        Me.tsBtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSave.Name = "tsBtnSave"
        Me.tsBtnSave.Size = New System.Drawing.Size(52, 20)
        Me.tsBtnSave.Text = "Save"
        Me.tsBtnSave.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'tsBtnCut
        '
        Me.tsBtnCut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnCut.Image = My.Resources.Resources.Cut_32x32
        Me.tsBtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnCut.Name = "tsBtnCut"
        Me.tsBtnCut.Size = New System.Drawing.Size(43, 20)
        Me.tsBtnCut.Text = "Cut"
        Me.tsBtnCut.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'tsBtnCopy
        '
        Me.tsBtnCopy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnCopy.Image = My.Resources.Resources.Copy_v2_32x32
        Me.tsBtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnCopy.Name = "tsBtnCopy"
        Me.tsBtnCopy.Size = New System.Drawing.Size(52, 20)
        Me.tsBtnCopy.Text = "Copy"
        Me.tsBtnCopy.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'tsBtnPaste
        '
        Me.tsBtnPaste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnPaste.Image = My.Resources.Resources.Paste_32x32
        Me.tsBtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnPaste.Name = "tsBtnPaste"
        Me.tsBtnPaste.Size = New System.Drawing.Size(54, 20)
        Me.tsBtnPaste.Text = "Paste"
        Me.tsBtnPaste.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'tsBtnUndo
        '
        Me.tsBtnUndo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnUndo.Image = My.Resources.Resources.Undo_32x32
        Me.tsBtnUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnUndo.Name = "tsBtnUndo"
        Me.tsBtnUndo.Size = New System.Drawing.Size(52, 20)
        Me.tsBtnUndo.Text = "Undo"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(6, 23)
        '
        'tsBtnFont
        '
        Me.tsBtnFont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnFont.Image = CType(resources.GetObject("tsBtnFont.Image"), System.Drawing.Image)
        Me.tsBtnFont.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnFont.Name = "tsBtnFont"
        Me.tsBtnFont.Size = New System.Drawing.Size(72, 20)
        Me.tsBtnFont.Text = "Font/Size"
        '
        'tsBtnTimeDate
        '
        Me.tsBtnTimeDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsBtnTimeDate.Image = CType(resources.GetObject("tsBtnTimeDate.Image"), System.Drawing.Image)
        Me.tsBtnTimeDate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnTimeDate.Name = "tsBtnTimeDate"
        Me.tsBtnTimeDate.Size = New System.Drawing.Size(74, 20)
        Me.tsBtnTimeDate.Text = "Time/Date"
        '
        'ss
        '
        Me.ss.AllowItemReorder = True
        Me.ss.BackgroundImage = My.Resources.Resources.menu_blue
        Me.ss.ContextMenuStrip = Me.cMnu
        Me.ss.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssCursorPosition, Me.ssCurrentLine, Me.tsTotalLines, Me.tsTotalCharacters})
        Me.ss.Location = New System.Drawing.Point(0, 556)
        Me.ss.Name = "ss"
        Me.ss.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.ss.ShowItemToolTips = True
        Me.ss.Size = New System.Drawing.Size(953, 22)
        Me.ss.SizingGrip = False
        Me.ss.Stretch = False
        Me.ss.TabIndex = 3
        '
        'ssCursorPosition
        '
        Me.ssCursorPosition.AutoSize = False
        Me.ssCursorPosition.AutoToolTip = True
        Me.ssCursorPosition.Name = "ssCursorPosition"
        Me.ssCursorPosition.Size = New System.Drawing.Size(180, 17)
        Me.ssCursorPosition.Text = "Cursor Position:"
        Me.ssCursorPosition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ssCurrentLine
        '
        Me.ssCurrentLine.AutoSize = False
        Me.ssCurrentLine.AutoToolTip = True
        Me.ssCurrentLine.Name = "ssCurrentLine"
        Me.ssCurrentLine.Size = New System.Drawing.Size(180, 17)
        Me.ssCurrentLine.Text = "Current Line:"
        Me.ssCurrentLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsTotalLines
        '
        Me.tsTotalLines.AutoSize = False
        Me.tsTotalLines.AutoToolTip = True
        Me.tsTotalLines.Name = "tsTotalLines"
        Me.tsTotalLines.Size = New System.Drawing.Size(180, 17)
        Me.tsTotalLines.Text = "Total Lines:"
        Me.tsTotalLines.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsTotalCharacters
        '
        Me.tsTotalCharacters.AutoSize = False
        Me.tsTotalCharacters.AutoToolTip = True
        Me.tsTotalCharacters.Name = "tsTotalCharacters"
        Me.tsTotalCharacters.Size = New System.Drawing.Size(180, 17)
        Me.tsTotalCharacters.Text = "Total Characters:"
        Me.tsTotalCharacters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ms
        '
        Me.ms.BackgroundImage = My.Resources.Resources.menu_blue
        Me.ms.ContextMenuStrip = Me.cMnu
        Me.ms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuFile, Me.msMnuEdit, Me.tsView, Me.tsMnuFormat, Me.tsMnuOptions, Me.AboutToolStripMenuItem})
        Me.ms.Location = New System.Drawing.Point(0, 0)
        Me.ms.Name = "ms"
        Me.ms.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ms.Size = New System.Drawing.Size(953, 24)
        Me.ms.TabIndex = 1
        Me.ms.Text = "File"
        '
        'msMnuFile
        '
        Me.msMnuFile.AutoToolTip = True
        Me.msMnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuNew, Me.ToolStripMenuItem1, Me.msMnuOpen, Me.msMnuSave, Me.msMnuSaveAs, Me.ToolStripMenuItem2, Me.tsMnuPrintPreview, Me.tsMnuPageSetup, Me.tsMnuPrint, Me.ToolStripMenuItem4, Me.mnuMinimize, Me.msMnuExit})
        Me.msMnuFile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuFile.Image = My.Resources.Resources.folder_document_24x24
        Me.msMnuFile.Name = "msMnuFile"
        Me.msMnuFile.Size = New System.Drawing.Size(51, 20)
        Me.msMnuFile.Text = "File"
        '
        'msMnuNew
        '
        Me.msMnuNew.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuNew.Name = "msMnuNew"
        Me.msMnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.msMnuNew.Size = New System.Drawing.Size(184, 22)
        Me.msMnuNew.Text = "New Document"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 6)
        '
        'msMnuOpen
        '
        Me.msMnuOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuOpen.Name = "msMnuOpen"
        Me.msMnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.msMnuOpen.Size = New System.Drawing.Size(184, 22)
        Me.msMnuOpen.Text = "Open"
        '
        'msMnuSave
        '
        Me.msMnuSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuSave.Name = "msMnuSave"
        Me.msMnuSave.ShortcutKeyDisplayString = ""
        Me.msMnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.msMnuSave.Size = New System.Drawing.Size(184, 22)
        Me.msMnuSave.Text = "Save"
        '
        'msMnuSaveAs
        '
        Me.msMnuSaveAs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuSaveAs.Name = "msMnuSaveAs"
        Me.msMnuSaveAs.Size = New System.Drawing.Size(184, 22)
        Me.msMnuSaveAs.Text = "Save As"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 6)
        '
        'tsMnuPrintPreview
        '
        Me.tsMnuPrintPreview.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuPrintPreview.Name = "tsMnuPrintPreview"
        Me.tsMnuPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.tsMnuPrintPreview.Size = New System.Drawing.Size(184, 22)
        Me.tsMnuPrintPreview.Text = "Print Preview"
        '
        'tsMnuPageSetup
        '
        Me.tsMnuPageSetup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuPageSetup.Name = "tsMnuPageSetup"
        Me.tsMnuPageSetup.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.tsMnuPageSetup.Size = New System.Drawing.Size(184, 22)
        Me.tsMnuPageSetup.Text = "Page Setup"
        '
        'tsMnuPrint
        '
        Me.tsMnuPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tsMnuPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.tsMnuPrint.Name = "tsMnuPrint"
        Me.tsMnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.tsMnuPrint.Size = New System.Drawing.Size(184, 22)
        Me.tsMnuPrint.Text = "Print"
        Me.tsMnuPrint.ToolTipText = "The the currently loaded document."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(181, 6)
        '
        'mnuMinimize
        '
        Me.mnuMinimize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMinimize.Name = "mnuMinimize"
        Me.mnuMinimize.Size = New System.Drawing.Size(184, 22)
        Me.mnuMinimize.Text = "Minimize"
        '
        'msMnuExit
        '
        Me.msMnuExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuExit.Name = "msMnuExit"
        Me.msMnuExit.Size = New System.Drawing.Size(184, 22)
        Me.msMnuExit.Text = "Exit"
        '
        'msMnuEdit
        '
        Me.msMnuEdit.AutoToolTip = True
        Me.msMnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuUndo, Me.ToolStripMenuItem3, Me.tsMnuCut, Me.tsMnuCopy, Me.tsMnuPaste, Me.tsMnuDelete, Me.ToolStripMenuItem8, Me.msMnuFind, Me.msMnuFindNext, Me.msMnuReplace, Me.ToolStripMenuItem6, Me.msMnuGoto, Me.ToolStripMenuItem7, Me.msMnuSelectAll, Me.msMnuSelectAt, Me.msMnuSelectNone, Me.ToolStripMenuItem5, Me.msMnuDateTime})
        Me.msMnuEdit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msMnuEdit.Image = My.Resources.Resources.Editor_24x24
        Me.msMnuEdit.Name = "msMnuEdit"
        Me.msMnuEdit.Size = New System.Drawing.Size(52, 20)
        Me.msMnuEdit.Text = "Edit"
        '
        'msMnuUndo
        '
        Me.msMnuUndo.Name = "msMnuUndo"
        Me.msMnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.msMnuUndo.Size = New System.Drawing.Size(156, 22)
        Me.msMnuUndo.Text = "Undo"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(153, 6)
        '
        'tsMnuCut
        '
        Me.tsMnuCut.Name = "tsMnuCut"
        Me.tsMnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsMnuCut.Size = New System.Drawing.Size(156, 22)
        Me.tsMnuCut.Text = "Cut"
        '
        'tsMnuCopy
        '
        Me.tsMnuCopy.Name = "tsMnuCopy"
        Me.tsMnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsMnuCopy.Size = New System.Drawing.Size(156, 22)
        Me.tsMnuCopy.Text = "Copy"
        '
        'tsMnuPaste
        '
        Me.tsMnuPaste.Name = "tsMnuPaste"
        Me.tsMnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsMnuPaste.Size = New System.Drawing.Size(156, 22)
        Me.tsMnuPaste.Text = "Paste"
        '
        'tsMnuDelete
        '
        Me.tsMnuDelete.Name = "tsMnuDelete"
        Me.tsMnuDelete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.tsMnuDelete.Size = New System.Drawing.Size(156, 22)
        Me.tsMnuDelete.Text = "Delete"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(153, 6)
        '
        'msMnuFind
        '
        Me.msMnuFind.Name = "msMnuFind"
        Me.msMnuFind.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.msMnuFind.Size = New System.Drawing.Size(156, 22)
        Me.msMnuFind.Text = "Find"
        '
        'msMnuFindNext
        '
        Me.msMnuFindNext.Name = "msMnuFindNext"
        Me.msMnuFindNext.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.msMnuFindNext.Size = New System.Drawing.Size(156, 22)
        Me.msMnuFindNext.Text = "Find Next"
        '
        'msMnuReplace
        '
        Me.msMnuReplace.Name = "msMnuReplace"
        Me.msMnuReplace.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.msMnuReplace.Size = New System.Drawing.Size(156, 22)
        Me.msMnuReplace.Text = "Replace"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(153, 6)
        '
        'msMnuGoto
        '
        Me.msMnuGoto.Name = "msMnuGoto"
        Me.msMnuGoto.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.msMnuGoto.Size = New System.Drawing.Size(156, 22)
        Me.msMnuGoto.Text = "Go To..."
        Me.msMnuGoto.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuCharacterPosition, Me.tsMnuLineNumber})
        '
        'tsMnuCharacterPosition
        '
        Me.tsMnuCharacterPosition.Name = "tsMnuCharacterPosition"
        Me.tsMnuCharacterPosition.Size = New System.Drawing.Size(162, 22)
        Me.tsMnuCharacterPosition.Text = "Character Position"
        '
        'tsMnuLineNumber
        '
        Me.tsMnuLineNumber.Name = "tsMnuLineNumber"
        Me.tsMnuLineNumber.Size = New System.Drawing.Size(162, 22)
        Me.tsMnuLineNumber.Text = "Line Number"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(153, 6)
        '
        'msMnuSelectAll
        '
        Me.msMnuSelectAll.Name = "msMnuSelectAll"
        Me.msMnuSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.msMnuSelectAll.Size = New System.Drawing.Size(156, 22)
        Me.msMnuSelectAll.Text = "Select All"
        '
        'msMnuSelectAt
        '
        Me.msMnuSelectAt.Name = "msMnuSelectAt"
        Me.msMnuSelectAt.Size = New System.Drawing.Size(156, 22)
        Me.msMnuSelectAt.Text = "Select At"
        '
        'msMnuSelectNone
        '
        Me.msMnuSelectNone.Name = "msMnuSelectNone"
        Me.msMnuSelectNone.Size = New System.Drawing.Size(156, 22)
        Me.msMnuSelectNone.Text = "Select None"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(153, 6)
        '
        'msMnuDateTime
        '
        Me.msMnuDateTime.Name = "msMnuDateTime"
        Me.msMnuDateTime.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.msMnuDateTime.Size = New System.Drawing.Size(156, 22)
        Me.msMnuDateTime.Text = "Time/Date"
        '
        'tsView
        '
        Me.tsView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsViewStatusbar, Me.tsViewToolbar, Me.ToolStripMenuItem14, Me.tsMnuViewCustomRightClick})
        Me.tsView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsView.Image = CType(resources.GetObject("tsView.Image"), System.Drawing.Image)
        Me.tsView.Name = "tsView"
        Me.tsView.Size = New System.Drawing.Size(61, 20)
        Me.tsView.Text = "View"
        Me.tsView.ToolTipText = "View"
        '
        'tsViewStatusbar
        '
        Me.tsViewStatusbar.Checked = True
        Me.tsViewStatusbar.CheckOnClick = True
        Me.tsViewStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsViewStatusbar.Name = "tsViewStatusbar"
        Me.tsViewStatusbar.Size = New System.Drawing.Size(188, 22)
        Me.tsViewStatusbar.Text = "Status Bar"
        '
        'tsViewToolbar
        '
        Me.tsViewToolbar.Checked = True
        Me.tsViewToolbar.CheckOnClick = True
        Me.tsViewToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsViewToolbar.Name = "tsViewToolbar"
        Me.tsViewToolbar.Size = New System.Drawing.Size(188, 22)
        Me.tsViewToolbar.Text = "Toolbar Menu"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(185, 6)
        '
        'tsMnuViewCustomRightClick
        '
        Me.tsMnuViewCustomRightClick.Checked = True
        Me.tsMnuViewCustomRightClick.CheckOnClick = True
        Me.tsMnuViewCustomRightClick.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuViewCustomRightClick.Name = "tsMnuViewCustomRightClick"
        Me.tsMnuViewCustomRightClick.Size = New System.Drawing.Size(188, 22)
        Me.tsMnuViewCustomRightClick.Text = "Custom RightClick Menu"
        '
        'tsMnuFormat
        '
        Me.tsMnuFormat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuCasing, Me.msMnuAlign, Me.ToolStripMenuItem11, Me.msMnuFont})
        Me.tsMnuFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuFormat.Image = CType(resources.GetObject("tsMnuFormat.Image"), System.Drawing.Image)
        Me.tsMnuFormat.Name = "tsMnuFormat"
        Me.tsMnuFormat.Size = New System.Drawing.Size(68, 20)
        Me.tsMnuFormat.Text = "Format"
        Me.tsMnuFormat.ToolTipText = "Format"
        '
        'msMnuCasing
        '
        Me.msMnuCasing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuUpperCasing, Me.msMnuNormalCasing, Me.msMnuLowerCasing})
        Me.msMnuCasing.Name = "msMnuCasing"
        Me.msMnuCasing.Size = New System.Drawing.Size(145, 22)
        Me.msMnuCasing.Text = "Text Casing"
        Me.msMnuCasing.ToolTipText = "Options for setting the document text casing."
        '
        'msMnuUpperCasing
        '
        Me.msMnuUpperCasing.Name = "msMnuUpperCasing"
        Me.msMnuUpperCasing.Size = New System.Drawing.Size(143, 22)
        Me.msMnuUpperCasing.Text = "Upper Case"
        Me.msMnuUpperCasing.ToolTipText = "Click to Make all of the text in the document and the new text uppercase."
        '
        'msMnuNormalCasing
        '
        Me.msMnuNormalCasing.Checked = True
        Me.msMnuNormalCasing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.msMnuNormalCasing.Name = "msMnuNormalCasing"
        Me.msMnuNormalCasing.Size = New System.Drawing.Size(143, 22)
        Me.msMnuNormalCasing.Text = "Normal Casing"
        Me.msMnuNormalCasing.ToolTipText = "Click to Make all of the text in the document and the new text to Normal casing."
        '
        'msMnuLowerCasing
        '
        Me.msMnuLowerCasing.Name = "msMnuLowerCasing"
        Me.msMnuLowerCasing.Size = New System.Drawing.Size(143, 22)
        Me.msMnuLowerCasing.Text = "Lower Case"
        Me.msMnuLowerCasing.ToolTipText = "Click to Make all of the text in the document and the new text Lower case."
        '
        'msMnuAlign
        '
        Me.msMnuAlign.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuLeft, Me.msMnuCenter, Me.msMnuRight})
        Me.msMnuAlign.Name = "msMnuAlign"
        Me.msMnuAlign.Size = New System.Drawing.Size(145, 22)
        Me.msMnuAlign.Text = "Text Alignment"
        '
        'msMnuLeft
        '
        Me.msMnuLeft.Checked = True
        Me.msMnuLeft.CheckState = System.Windows.Forms.CheckState.Checked
        Me.msMnuLeft.Name = "msMnuLeft"
        Me.msMnuLeft.Size = New System.Drawing.Size(106, 22)
        Me.msMnuLeft.Text = "Left"
        '
        'msMnuCenter
        '
        Me.msMnuCenter.Name = "msMnuCenter"
        Me.msMnuCenter.Size = New System.Drawing.Size(106, 22)
        Me.msMnuCenter.Text = "Center"
        '
        'msMnuRight
        '
        Me.msMnuRight.Name = "msMnuRight"
        Me.msMnuRight.Size = New System.Drawing.Size(106, 22)
        Me.msMnuRight.Text = "Right"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(142, 6)
        '
        'msMnuFont
        '
        Me.msMnuFont.Name = "msMnuFont"
        Me.msMnuFont.Size = New System.Drawing.Size(145, 22)
        Me.msMnuFont.Text = "Set Font/Size"
        '
        'tsMnuOptions
        '
        Me.tsMnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuAllowEnter, Me.msMnuAllowTab, Me.ToolStripMenuItem12, Me.tsWordWrap})
        Me.tsMnuOptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuOptions.Image = CType(resources.GetObject("tsMnuOptions.Image"), System.Drawing.Image)
        Me.tsMnuOptions.Name = "tsMnuOptions"
        Me.tsMnuOptions.Size = New System.Drawing.Size(72, 20)
        Me.tsMnuOptions.Text = "Options"
        Me.tsMnuOptions.ToolTipText = "Options"
        '
        'msMnuAllowEnter
        '
        Me.msMnuAllowEnter.Checked = True
        Me.msMnuAllowEnter.CheckOnClick = True
        Me.msMnuAllowEnter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.msMnuAllowEnter.Name = "msMnuAllowEnter"
        Me.msMnuAllowEnter.Size = New System.Drawing.Size(187, 22)
        Me.msMnuAllowEnter.Text = "Allow Enter/Return Key"
        '
        'msMnuAllowTab
        '
        Me.msMnuAllowTab.Checked = True
        Me.msMnuAllowTab.CheckOnClick = True
        Me.msMnuAllowTab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.msMnuAllowTab.Name = "msMnuAllowTab"
        Me.msMnuAllowTab.Size = New System.Drawing.Size(187, 22)
        Me.msMnuAllowTab.Text = "Allow Tab Key"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(184, 6)
        '
        'tsWordWrap
        '
        Me.tsWordWrap.AutoToolTip = True
        Me.tsWordWrap.Checked = True
        Me.tsWordWrap.CheckOnClick = True
        Me.tsWordWrap.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsWordWrap.Name = "tsWordWrap"
        Me.tsWordWrap.Size = New System.Drawing.Size(187, 22)
        Me.tsWordWrap.Text = "Word Wrap"
        Me.tsWordWrap.ToolTipText = "Click to enable/disable word wrapping."
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.about_32x32
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(953, 578)
        Me.Controls.Add(Me.ts)
        Me.Controls.Add(Me.ss)
        Me.Controls.Add(Me.txtPad)
        Me.Controls.Add(Me.ms)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.ms
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TelviZa - Notepad"
        Me.cMnu.ResumeLayout(False)
        Me.ts.ResumeLayout(False)
        Me.ts.PerformLayout()
        Me.ss.ResumeLayout(False)
        Me.ss.PerformLayout()
        Me.ms.ResumeLayout(False)
        Me.ms.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ms As System.Windows.Forms.MenuStrip
    Friend WithEvents msMnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtPad As System.Windows.Forms.TextBox
    Friend WithEvents tsMnuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPageSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnCut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnFont As System.Windows.Forms.ToolStripButton
    Friend WithEvents pSetup As System.Windows.Forms.PageSetupDialog
    Friend WithEvents pDLG As System.Windows.Forms.PrintDialog
    Friend WithEvents pPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents pDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuFindNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuReplace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuGoto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuSelectNone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuFormat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuCasing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuUpperCasing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuNormalCasing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuLowerCasing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cMnu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cMnuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cMnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cMnuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cMnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cMnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cMnuSelectNone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cMnuSelectAt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMinimize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuSelectAt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsWordWrap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuAllowEnter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuAllowTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMnuCharacterPosition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuLineNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuDateTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsViewStatusbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuViewCustomRightClick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsViewToolbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msMnuAlign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuLeft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuRight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnTimeDate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ssCursorPosition As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ssCurrentLine As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsTotalLines As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsTotalCharacters As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ss As System.Windows.Forms.StatusStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
