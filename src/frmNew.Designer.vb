<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mainTab As System.Windows.Forms.TabControl
    Friend WithEvents tabString As System.Windows.Forms.TabPage
    Friend WithEvents tabFile As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHaStr As System.Windows.Forms.Label
    Friend WithEvents btnHaStr As System.Windows.Forms.Button
    Friend WithEvents txtString As System.Windows.Forms.TextBox
    Friend WithEvents btnCpyStr As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkUpper As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdFiles As System.Windows.Forms.Button
    Friend WithEvents cmdRem As System.Windows.Forms.Button
    Friend WithEvents ofdMain As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnDir As System.Windows.Forms.Button
    Friend WithEvents btnHafiles As System.Windows.Forms.Button
    Friend WithEvents txtUserText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents btnSource As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ofdSource As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmdAddDir As System.Windows.Forms.Button
    Friend WithEvents txtAddDir As System.Windows.Forms.TextBox
    Friend WithEvents btnCompare As System.Windows.Forms.Button
    Friend WithEvents tabComp As System.Windows.Forms.TabPage
    Friend WithEvents tabList As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtClip As System.Windows.Forms.TextBox
    Friend WithEvents btnPaste As System.Windows.Forms.Button
    Friend WithEvents btnComp As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkRel As System.Windows.Forms.CheckBox
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHeader As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSuf As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPre As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabSingle As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnBrowseSingle As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnHashSingle As System.Windows.Forms.Button
    Friend WithEvents txtMD5Single As System.Windows.Forms.TextBox
    Friend WithEvents txtFileSingle As System.Windows.Forms.TextBox
    Friend WithEvents lvFiles As System.Windows.Forms.ListView
    Friend WithEvents chFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHHash As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents chkPath As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents ilIcons As System.Windows.Forms.ImageList
    Friend WithEvents sfdMain As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lvCfrFiles As System.Windows.Forms.ListView
    Friend WithEvents chname As System.Windows.Forms.ColumnHeader
    Friend WithEvents chExplain As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGiven As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCalculated As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvCfrText As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbString As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSingle As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbComp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbList As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClrText As System.Windows.Forms.Button
    Friend WithEvents btnClearFile As System.Windows.Forms.Button
    Friend WithEvents btnClrHash As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkUpperFile As System.Windows.Forms.CheckBox
    Friend WithEvents btnClipSingle As System.Windows.Forms.Button
    'NOTA: la procedura che segue  richiesta da Progettazione Windows Form
    'Pu essere modificata solo tramite Progettazione Windows Form.  
    'Non modificarla con l'editor del codice sorgente.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Me.mainTab = New System.Windows.Forms.TabControl()
        Me.tabString = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClrHash = New System.Windows.Forms.Button()
        Me.btnClrText = New System.Windows.Forms.Button()
        Me.chkUpper = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCpyStr = New System.Windows.Forms.Button()
        Me.txtString = New System.Windows.Forms.TextBox()
        Me.btnHaStr = New System.Windows.Forms.Button()
        Me.txtUserText = New System.Windows.Forms.TextBox()
        Me.lblHaStr = New System.Windows.Forms.Label()
        Me.tabSingle = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkUpperFile = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnClearFile = New System.Windows.Forms.Button()
        Me.btnHashSingle = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnClipSingle = New System.Windows.Forms.Button()
        Me.txtMD5Single = New System.Windows.Forms.TextBox()
        Me.btnBrowseSingle = New System.Windows.Forms.Button()
        Me.txtFileSingle = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tabFile = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.chkPath = New System.Windows.Forms.CheckBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lvFiles = New System.Windows.Forms.ListView()
        Me.chFile = New System.Windows.Forms.ColumnHeader()
        Me.CHHash = New System.Windows.Forms.ColumnHeader()
        Me.ilIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.btnHafiles = New System.Windows.Forms.Button()
        Me.cmdRem = New System.Windows.Forms.Button()
        Me.btnDir = New System.Windows.Forms.Button()
        Me.cmdFiles = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabComp = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lvCfrFiles = New System.Windows.Forms.ListView()
        Me.chname = New System.Windows.Forms.ColumnHeader()
        Me.chGiven = New System.Windows.Forms.ColumnHeader()
        Me.chCalculated = New System.Windows.Forms.ColumnHeader()
        Me.chExplain = New System.Windows.Forms.ColumnHeader()
        Me.txtAddDir = New System.Windows.Forms.TextBox()
        Me.cmdAddDir = New System.Windows.Forms.Button()
        Me.txtPre = New System.Windows.Forms.NumericUpDown()
        Me.txtSuf = New System.Windows.Forms.NumericUpDown()
        Me.txtHeader = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnCompare = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSource = New System.Windows.Forms.Button()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.tabList = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lvCfrText = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.chkRel = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnComp = New System.Windows.Forms.Button()
        Me.btnPaste = New System.Windows.Forms.Button()
        Me.txtClip = New System.Windows.Forms.TextBox()
        Me.ofdMain = New System.Windows.Forms.OpenFileDialog()
        Me.ofdSource = New System.Windows.Forms.OpenFileDialog()
        Me.sfdMain = New System.Windows.Forms.SaveFileDialog()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbString = New System.Windows.Forms.ToolStripButton()
        Me.tsbSingle = New System.Windows.Forms.ToolStripButton()
        Me.tsbFile = New System.Windows.Forms.ToolStripButton()
        Me.tsbComp = New System.Windows.Forms.ToolStripButton()
        Me.tsbList = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAbout = New System.Windows.Forms.ToolStripButton()
        Me.tsbQuit = New System.Windows.Forms.ToolStripButton()
        Me.mainTab.SuspendLayout()
        Me.tabString.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tabSingle.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabFile.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.tabComp.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtPre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabList.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainTab
        '
        Me.mainTab.Controls.Add(Me.tabString)
        Me.mainTab.Controls.Add(Me.tabSingle)
        Me.mainTab.Controls.Add(Me.tabFile)
        Me.mainTab.Controls.Add(Me.tabComp)
        Me.mainTab.Controls.Add(Me.tabList)
        Me.mainTab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainTab.Location = New System.Drawing.Point(0, 33)
        Me.mainTab.Name = "mainTab"
        Me.mainTab.SelectedIndex = 0
        Me.mainTab.Size = New System.Drawing.Size(692, 430)
        Me.mainTab.TabIndex = 0
        '
        'tabString
        '
        Me.tabString.Controls.Add(Me.GroupBox4)
        Me.tabString.Location = New System.Drawing.Point(4, 22)
        Me.tabString.Name = "tabString"
        Me.tabString.Size = New System.Drawing.Size(684, 404)
        Me.tabString.TabIndex = 0
        Me.tabString.Text = "String"
        Me.tabString.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.btnClrHash)
        Me.GroupBox4.Controls.Add(Me.btnClrText)
        Me.GroupBox4.Controls.Add(Me.chkUpper)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.btnCpyStr)
        Me.GroupBox4.Controls.Add(Me.txtString)
        Me.GroupBox4.Controls.Add(Me.btnHaStr)
        Me.GroupBox4.Controls.Add(Me.txtUserText)
        Me.GroupBox4.Controls.Add(Me.lblHaStr)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(668, 380)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Hash a string"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 233)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Hash"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Input String"
        '
        'btnClrHash
        '
        Me.btnClrHash.Location = New System.Drawing.Point(587, 252)
        Me.btnClrHash.Name = "btnClrHash"
        Me.btnClrHash.Size = New System.Drawing.Size(75, 23)
        Me.btnClrHash.TabIndex = 10
        Me.btnClrHash.Text = "Clear Field"
        Me.btnClrHash.UseVisualStyleBackColor = True
        '
        'btnClrText
        '
        Me.btnClrText.Location = New System.Drawing.Point(587, 128)
        Me.btnClrText.Name = "btnClrText"
        Me.btnClrText.Size = New System.Drawing.Size(75, 23)
        Me.btnClrText.TabIndex = 9
        Me.btnClrText.Text = "Clear field" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnClrText.UseVisualStyleBackColor = True
        '
        'chkUpper
        '
        Me.chkUpper.Location = New System.Drawing.Point(6, 279)
        Me.chkUpper.Name = "chkUpper"
        Me.chkUpper.Size = New System.Drawing.Size(136, 24)
        Me.chkUpper.TabIndex = 8
        Me.chkUpper.Text = "Hash UPPERCASE"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Type both the string and the known hash in the following textboxes and press 'Comp" & _
            "are'"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "or"
        '
        'btnCpyStr
        '
        Me.btnCpyStr.Location = New System.Drawing.Point(587, 281)
        Me.btnCpyStr.Name = "btnCpyStr"
        Me.btnCpyStr.Size = New System.Drawing.Size(75, 23)
        Me.btnCpyStr.TabIndex = 5
        Me.btnCpyStr.Text = "Copy"
        '
        'txtString
        '
        Me.txtString.Location = New System.Drawing.Point(6, 252)
        Me.txtString.Name = "txtString"
        Me.txtString.Size = New System.Drawing.Size(575, 21)
        Me.txtString.TabIndex = 4
        '
        'btnHaStr
        '
        Me.btnHaStr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHaStr.Location = New System.Drawing.Point(587, 344)
        Me.btnHaStr.Name = "btnHaStr"
        Me.btnHaStr.Size = New System.Drawing.Size(75, 30)
        Me.btnHaStr.TabIndex = 3
        Me.btnHaStr.Text = "Hash"
        '
        'txtUserText
        '
        Me.txtUserText.Location = New System.Drawing.Point(6, 128)
        Me.txtUserText.Multiline = True
        Me.txtUserText.Name = "txtUserText"
        Me.txtUserText.Size = New System.Drawing.Size(575, 88)
        Me.txtUserText.TabIndex = 1
        Me.txtUserText.Text = "[Type your text here]"
        '
        'lblHaStr
        '
        Me.lblHaStr.Location = New System.Drawing.Point(6, 17)
        Me.lblHaStr.Name = "lblHaStr"
        Me.lblHaStr.Size = New System.Drawing.Size(296, 32)
        Me.lblHaStr.TabIndex = 0
        Me.lblHaStr.Text = "Type the string you want to hash in the textbox below and press 'Hash' button"
        '
        'tabSingle
        '
        Me.tabSingle.Controls.Add(Me.GroupBox5)
        Me.tabSingle.Location = New System.Drawing.Point(4, 22)
        Me.tabSingle.Name = "tabSingle"
        Me.tabSingle.Size = New System.Drawing.Size(684, 404)
        Me.tabSingle.TabIndex = 4
        Me.tabSingle.Text = "File - Single"
        Me.tabSingle.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkUpperFile)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.btnClearFile)
        Me.GroupBox5.Controls.Add(Me.btnHashSingle)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.btnClipSingle)
        Me.GroupBox5.Controls.Add(Me.txtMD5Single)
        Me.GroupBox5.Controls.Add(Me.btnBrowseSingle)
        Me.GroupBox5.Controls.Add(Me.txtFileSingle)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(668, 381)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Verify a single file"
        '
        'chkUpperFile
        '
        Me.chkUpperFile.AutoSize = True
        Me.chkUpperFile.Location = New System.Drawing.Point(9, 209)
        Me.chkUpperFile.Name = "chkUpperFile"
        Me.chkUpperFile.Size = New System.Drawing.Size(111, 17)
        Me.chkUpperFile.TabIndex = 12
        Me.chkUpperFile.Text = "Hash UPPERCASE"
        Me.chkUpperFile.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 163)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Hash"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "File"
        '
        'btnClearFile
        '
        Me.btnClearFile.Location = New System.Drawing.Point(587, 182)
        Me.btnClearFile.Name = "btnClearFile"
        Me.btnClearFile.Size = New System.Drawing.Size(75, 23)
        Me.btnClearFile.TabIndex = 10
        Me.btnClearFile.Text = "Clear fields"
        Me.btnClearFile.UseVisualStyleBackColor = True
        '
        'btnHashSingle
        '
        Me.btnHashSingle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHashSingle.Location = New System.Drawing.Point(587, 345)
        Me.btnHashSingle.Name = "btnHashSingle"
        Me.btnHashSingle.Size = New System.Drawing.Size(75, 30)
        Me.btnHashSingle.TabIndex = 9
        Me.btnHashSingle.Text = "Hash"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(288, 32)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Type both the string and the known hash in the following textboxes and press 'Comp" & _
            "are'"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "or"
        '
        'btnClipSingle
        '
        Me.btnClipSingle.Location = New System.Drawing.Point(587, 211)
        Me.btnClipSingle.Name = "btnClipSingle"
        Me.btnClipSingle.Size = New System.Drawing.Size(75, 23)
        Me.btnClipSingle.TabIndex = 5
        Me.btnClipSingle.Text = "Paste"
        '
        'txtMD5Single
        '
        Me.txtMD5Single.Location = New System.Drawing.Point(9, 182)
        Me.txtMD5Single.Name = "txtMD5Single"
        Me.txtMD5Single.Size = New System.Drawing.Size(572, 21)
        Me.txtMD5Single.TabIndex = 4
        '
        'btnBrowseSingle
        '
        Me.btnBrowseSingle.Location = New System.Drawing.Point(587, 123)
        Me.btnBrowseSingle.Name = "btnBrowseSingle"
        Me.btnBrowseSingle.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseSingle.TabIndex = 3
        Me.btnBrowseSingle.Text = "Browse..."
        '
        'txtFileSingle
        '
        Me.txtFileSingle.Location = New System.Drawing.Point(8, 123)
        Me.txtFileSingle.Name = "txtFileSingle"
        Me.txtFileSingle.Size = New System.Drawing.Size(573, 21)
        Me.txtFileSingle.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(296, 32)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Type or browse for the path of the file you want to hash and press 'Hash' button"
        '
        'tabFile
        '
        Me.tabFile.Controls.Add(Me.GroupBox1)
        Me.tabFile.Location = New System.Drawing.Point(4, 22)
        Me.tabFile.Name = "tabFile"
        Me.tabFile.Size = New System.Drawing.Size(684, 404)
        Me.tabFile.TabIndex = 1
        Me.tabFile.Text = "File - Multiple"
        Me.tabFile.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.lvFiles)
        Me.GroupBox1.Controls.Add(Me.btnHafiles)
        Me.GroupBox1.Controls.Add(Me.cmdRem)
        Me.GroupBox1.Controls.Add(Me.btnDir)
        Me.GroupBox1.Controls.Add(Me.cmdFiles)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 380)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select and hash files"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnCopy)
        Me.GroupBox6.Controls.Add(Me.chkPath)
        Me.GroupBox6.Controls.Add(Me.cmdSave)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 241)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(272, 57)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Save results"
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(6, 20)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.TabIndex = 6
        Me.btnCopy.Text = "Copy"
        '
        'chkPath
        '
        Me.chkPath.Checked = True
        Me.chkPath.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPath.Location = New System.Drawing.Point(167, 20)
        Me.chkPath.Name = "chkPath"
        Me.chkPath.Size = New System.Drawing.Size(96, 24)
        Me.chkPath.TabIndex = 5
        Me.chkPath.Text = "Save Full Path"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(86, 20)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "Save..."
        '
        'lvFiles
        '
        Me.lvFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chFile, Me.CHHash})
        Me.lvFiles.FullRowSelect = True
        Me.lvFiles.GridLines = True
        Me.lvFiles.Location = New System.Drawing.Point(9, 52)
        Me.lvFiles.Name = "lvFiles"
        Me.lvFiles.Size = New System.Drawing.Size(653, 183)
        Me.lvFiles.SmallImageList = Me.ilIcons
        Me.lvFiles.TabIndex = 7
        Me.lvFiles.UseCompatibleStateImageBehavior = False
        Me.lvFiles.View = System.Windows.Forms.View.Details
        '
        'chFile
        '
        Me.chFile.Text = "FilePath"
        Me.chFile.Width = 245
        '
        'CHHash
        '
        Me.CHHash.Text = "File hash"
        Me.CHHash.Width = 210
        '
        'ilIcons
        '
        Me.ilIcons.ImageStream = CType(resources.GetObject("ilIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ilIcons.Images.SetKeyName(0, "icona-ok.png")
        Me.ilIcons.Images.SetKeyName(1, "icona-errore.png")
        Me.ilIcons.Images.SetKeyName(2, "")
        Me.ilIcons.Images.SetKeyName(3, "")
        Me.ilIcons.Images.SetKeyName(4, "icona-wait.png")
        '
        'btnHafiles
        '
        Me.btnHafiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHafiles.Location = New System.Drawing.Point(587, 344)
        Me.btnHafiles.Name = "btnHafiles"
        Me.btnHafiles.Size = New System.Drawing.Size(75, 30)
        Me.btnHafiles.TabIndex = 6
        Me.btnHafiles.Text = "Hash"
        '
        'cmdRem
        '
        Me.cmdRem.Location = New System.Drawing.Point(427, 241)
        Me.cmdRem.Name = "cmdRem"
        Me.cmdRem.Size = New System.Drawing.Size(75, 23)
        Me.cmdRem.TabIndex = 5
        Me.cmdRem.Text = "Remove..."
        '
        'btnDir
        '
        Me.btnDir.Location = New System.Drawing.Point(587, 241)
        Me.btnDir.Name = "btnDir"
        Me.btnDir.Size = New System.Drawing.Size(75, 23)
        Me.btnDir.TabIndex = 4
        Me.btnDir.Text = "Add a dir..."
        '
        'cmdFiles
        '
        Me.cmdFiles.Location = New System.Drawing.Point(507, 241)
        Me.cmdFiles.Name = "cmdFiles"
        Me.cmdFiles.Size = New System.Drawing.Size(75, 23)
        Me.cmdFiles.TabIndex = 3
        Me.cmdFiles.Text = "Add files..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 32)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Add files to be hashed in the following list and press 'Hash...' button"
        '
        'tabComp
        '
        Me.tabComp.Controls.Add(Me.GroupBox2)
        Me.tabComp.Location = New System.Drawing.Point(4, 22)
        Me.tabComp.Name = "tabComp"
        Me.tabComp.Size = New System.Drawing.Size(684, 404)
        Me.tabComp.TabIndex = 2
        Me.tabComp.Text = "File - Compare"
        Me.tabComp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lvCfrFiles)
        Me.GroupBox2.Controls.Add(Me.txtAddDir)
        Me.GroupBox2.Controls.Add(Me.cmdAddDir)
        Me.GroupBox2.Controls.Add(Me.txtPre)
        Me.GroupBox2.Controls.Add(Me.txtSuf)
        Me.GroupBox2.Controls.Add(Me.txtHeader)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.btnCompare)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.btnSource)
        Me.GroupBox2.Controls.Add(Me.txtSource)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(668, 393)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Compare files and hash list"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(307, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "If the paths in the file are not absolute, choose the root folder"
        '
        'lvCfrFiles
        '
        Me.lvCfrFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chname, Me.chGiven, Me.chCalculated, Me.chExplain})
        Me.lvCfrFiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvCfrFiles.FullRowSelect = True
        Me.lvCfrFiles.GridLines = True
        Me.lvCfrFiles.Location = New System.Drawing.Point(6, 226)
        Me.lvCfrFiles.Name = "lvCfrFiles"
        Me.lvCfrFiles.Size = New System.Drawing.Size(656, 148)
        Me.lvCfrFiles.SmallImageList = Me.ilIcons
        Me.lvCfrFiles.TabIndex = 22
        Me.lvCfrFiles.UseCompatibleStateImageBehavior = False
        Me.lvCfrFiles.View = System.Windows.Forms.View.Details
        '
        'chname
        '
        Me.chname.Text = "Filename"
        Me.chname.Width = 250
        '
        'chGiven
        '
        Me.chGiven.Text = "Given Hash"
        Me.chGiven.Width = 210
        '
        'chCalculated
        '
        Me.chCalculated.Text = "Calculated Hash"
        Me.chCalculated.Width = 210
        '
        'chExplain
        '
        Me.chExplain.Text = "Information"
        Me.chExplain.Width = 150
        '
        'txtAddDir
        '
        Me.txtAddDir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddDir.Location = New System.Drawing.Point(335, 136)
        Me.txtAddDir.Name = "txtAddDir"
        Me.txtAddDir.Size = New System.Drawing.Size(246, 21)
        Me.txtAddDir.TabIndex = 14
        '
        'cmdAddDir
        '
        Me.cmdAddDir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddDir.Location = New System.Drawing.Point(587, 136)
        Me.cmdAddDir.Name = "cmdAddDir"
        Me.cmdAddDir.Size = New System.Drawing.Size(75, 23)
        Me.cmdAddDir.TabIndex = 15
        Me.cmdAddDir.Text = "Browse..."
        '
        'txtPre
        '
        Me.txtPre.Location = New System.Drawing.Point(286, 100)
        Me.txtPre.Name = "txtPre"
        Me.txtPre.Size = New System.Drawing.Size(40, 21)
        Me.txtPre.TabIndex = 21
        Me.txtPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSuf
        '
        Me.txtSuf.Location = New System.Drawing.Point(434, 100)
        Me.txtSuf.Name = "txtSuf"
        Me.txtSuf.Size = New System.Drawing.Size(40, 21)
        Me.txtSuf.TabIndex = 20
        Me.txtSuf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuf.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtHeader
        '
        Me.txtHeader.Location = New System.Drawing.Point(72, 100)
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.Size = New System.Drawing.Size(40, 21)
        Me.txtHeader.TabIndex = 19
        Me.txtHeader.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 16)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "2 - Press 'Compare...'"
        '
        'btnCompare
        '
        Me.btnCompare.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompare.Location = New System.Drawing.Point(297, 190)
        Me.btnCompare.Name = "btnCompare"
        Me.btnCompare.Size = New System.Drawing.Size(75, 30)
        Me.btnCompare.TabIndex = 17
        Me.btnCompare.Text = "Compare"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(118, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 16)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "rows before the significative data"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Header span"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(480, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 19)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "between hash and path"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(332, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 19)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "chars before hash"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(656, 32)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "1 - Select source file"
        '
        'btnSource
        '
        Me.btnSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSource.Location = New System.Drawing.Point(587, 39)
        Me.btnSource.Name = "btnSource"
        Me.btnSource.Size = New System.Drawing.Size(75, 23)
        Me.btnSource.TabIndex = 3
        Me.btnSource.Text = "Browse..."
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSource.Location = New System.Drawing.Point(6, 41)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(575, 21)
        Me.txtSource.TabIndex = 2
        '
        'tabList
        '
        Me.tabList.Controls.Add(Me.GroupBox3)
        Me.tabList.Location = New System.Drawing.Point(4, 22)
        Me.tabList.Name = "tabList"
        Me.tabList.Size = New System.Drawing.Size(684, 404)
        Me.tabList.TabIndex = 3
        Me.tabList.Text = "File - Compare from list"
        Me.tabList.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lvCfrText)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.btnBrowse)
        Me.GroupBox3.Controls.Add(Me.txtPath)
        Me.GroupBox3.Controls.Add(Me.chkRel)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.btnComp)
        Me.GroupBox3.Controls.Add(Me.btnPaste)
        Me.GroupBox3.Controls.Add(Me.txtClip)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(668, 380)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'lvCfrText
        '
        Me.lvCfrText.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvCfrText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvCfrText.FullRowSelect = True
        Me.lvCfrText.GridLines = True
        Me.lvCfrText.Location = New System.Drawing.Point(8, 236)
        Me.lvCfrText.Name = "lvCfrText"
        Me.lvCfrText.Size = New System.Drawing.Size(654, 138)
        Me.lvCfrText.SmallImageList = Me.ilIcons
        Me.lvCfrText.TabIndex = 23
        Me.lvCfrText.UseCompatibleStateImageBehavior = False
        Me.lvCfrText.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Filename"
        Me.ColumnHeader1.Width = 250
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Given Hash"
        Me.ColumnHeader2.Width = 210
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Calculated Hash"
        Me.ColumnHeader3.Width = 210
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Information"
        Me.ColumnHeader4.Width = 150
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(191, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Spaces"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(145, 52)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown1.TabIndex = 9
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(242, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Filename"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "MD5 Hash"
        '
        'btnBrowse
        '
        Me.btnBrowse.Enabled = False
        Me.btnBrowse.Location = New System.Drawing.Point(587, 174)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 6
        Me.btnBrowse.Text = "Browse..."
        '
        'txtPath
        '
        Me.txtPath.Enabled = False
        Me.txtPath.Location = New System.Drawing.Point(184, 174)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(397, 21)
        Me.txtPath.TabIndex = 5
        '
        'chkRel
        '
        Me.chkRel.Location = New System.Drawing.Point(8, 171)
        Me.chkRel.Name = "chkRel"
        Me.chkRel.Size = New System.Drawing.Size(186, 27)
        Me.chkRel.TabIndex = 4
        Me.chkRel.Text = "Relative paths, leading folder is:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(5, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(616, 40)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Paste or type a list of MD5 signature  and corresponding files, type the space sp" & _
            "an and press'Compare...' Blank lines and row starting with '#' will be ignored."
        '
        'btnComp
        '
        Me.btnComp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComp.Location = New System.Drawing.Point(297, 200)
        Me.btnComp.Name = "btnComp"
        Me.btnComp.Size = New System.Drawing.Size(75, 30)
        Me.btnComp.TabIndex = 2
        Me.btnComp.Text = "Compare"
        '
        'btnPaste
        '
        Me.btnPaste.Location = New System.Drawing.Point(587, 78)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(75, 23)
        Me.btnPaste.TabIndex = 1
        Me.btnPaste.Text = "Paste"
        '
        'txtClip
        '
        Me.txtClip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClip.Location = New System.Drawing.Point(8, 78)
        Me.txtClip.Multiline = True
        Me.txtClip.Name = "txtClip"
        Me.txtClip.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtClip.Size = New System.Drawing.Size(573, 91)
        Me.txtClip.TabIndex = 0
        Me.txtClip.Text = "12345678901234567890123456789012 c:\test\test.zip"
        Me.txtClip.WordWrap = False
        '
        'ofdMain
        '
        Me.ofdMain.Filter = "All files (*.*)|*.*"
        Me.ofdMain.Multiselect = True
        Me.ofdMain.Title = "Select files"
        '
        'ofdSource
        '
        Me.ofdSource.Filter = "Text file (*.txt)|*.txt|Text file (*.md5)|*.md5|XML file (*.xml)|*.xml"
        Me.ofdSource.Title = "Select source file"
        '
        'sfdMain
        '
        Me.sfdMain.Filter = "Text file (*.txt)|*.txt|Text file (*.md5)|*.md5|XML file (*.xml)|*.xml"
        Me.sfdMain.Title = "Save hashlist"
        '
        'tsMain
        '
        Me.tsMain.BackColor = System.Drawing.SystemColors.Window
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbOpen, Me.ToolStripSeparator2, Me.tsbString, Me.tsbSingle, Me.tsbFile, Me.tsbComp, Me.tsbList, Me.ToolStripSeparator1, Me.tsbAbout, Me.tsbQuit})
        Me.tsMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsMain.Location = New System.Drawing.Point(0, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.tsMain.Size = New System.Drawing.Size(692, 53)
        Me.tsMain.TabIndex = 2
        Me.tsMain.Text = "ToolStrip1"
        '
        'tsbOpen
        '
        Me.tsbOpen.AutoSize = False
        Me.tsbOpen.Image = CType(resources.GetObject("tsbOpen.Image"), System.Drawing.Image)
        Me.tsbOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOpen.Name = "tsbOpen"
        Me.tsbOpen.Size = New System.Drawing.Size(55, 50)
        Me.tsbOpen.Text = "Open..."
        Me.tsbOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbOpen.ToolTipText = "Open a file"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
        '
        'tsbString
        '
        Me.tsbString.AutoSize = False
        Me.tsbString.Image = CType(resources.GetObject("tsbString.Image"), System.Drawing.Image)
        Me.tsbString.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbString.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsbString.Name = "tsbString"
        Me.tsbString.Size = New System.Drawing.Size(55, 50)
        Me.tsbString.Text = "String"
        Me.tsbString.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbString.ToolTipText = "Create and compare string and hash"
        '
        'tsbSingle
        '
        Me.tsbSingle.AutoSize = False
        Me.tsbSingle.Image = CType(resources.GetObject("tsbSingle.Image"), System.Drawing.Image)
        Me.tsbSingle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbSingle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSingle.Name = "tsbSingle"
        Me.tsbSingle.Size = New System.Drawing.Size(55, 50)
        Me.tsbSingle.Text = "Single File"
        Me.tsbSingle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbSingle.ToolTipText = "Single File"
        '
        'tsbFile
        '
        Me.tsbFile.AutoSize = False
        Me.tsbFile.Image = CType(resources.GetObject("tsbFile.Image"), System.Drawing.Image)
        Me.tsbFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFile.Name = "tsbFile"
        Me.tsbFile.Size = New System.Drawing.Size(55, 50)
        Me.tsbFile.Text = "Files"
        Me.tsbFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbFile.ToolTipText = "Hash multiple files"
        '
        'tsbComp
        '
        Me.tsbComp.AutoSize = False
        Me.tsbComp.Image = CType(resources.GetObject("tsbComp.Image"), System.Drawing.Image)
        Me.tsbComp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbComp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbComp.Name = "tsbComp"
        Me.tsbComp.Size = New System.Drawing.Size(55, 50)
        Me.tsbComp.Text = "Compare"
        Me.tsbComp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbComp.ToolTipText = "Compare files"
        '
        'tsbList
        '
        Me.tsbList.AutoSize = False
        Me.tsbList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tsbList.Image = CType(resources.GetObject("tsbList.Image"), System.Drawing.Image)
        Me.tsbList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbList.Name = "tsbList"
        Me.tsbList.Size = New System.Drawing.Size(55, 50)
        Me.tsbList.Text = "From list"
        Me.tsbList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbList.ToolTipText = "Compare files from list"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'tsbAbout
        '
        Me.tsbAbout.Image = CType(resources.GetObject("tsbAbout.Image"), System.Drawing.Image)
        Me.tsbAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAbout.Name = "tsbAbout"
        Me.tsbAbout.Size = New System.Drawing.Size(52, 50)
        Me.tsbAbout.Text = "About..."
        Me.tsbAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbQuit
        '
        Me.tsbQuit.AutoSize = False
        Me.tsbQuit.Image = CType(resources.GetObject("tsbQuit.Image"), System.Drawing.Image)
        Me.tsbQuit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsbQuit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbQuit.Name = "tsbQuit"
        Me.tsbQuit.Size = New System.Drawing.Size(55, 50)
        Me.tsbQuit.Text = "Quit"
        Me.tsbQuit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'frmNew
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(692, 465)
        Me.Controls.Add(Me.mainTab)
        Me.Controls.Add(Me.tsMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNew"
        Me.Text = "MD5Checker .net"
        Me.mainTab.ResumeLayout(False)
        Me.tabString.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tabSingle.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabFile.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.tabComp.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtPre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabList.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
