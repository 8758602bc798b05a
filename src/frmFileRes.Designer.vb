<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileRes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHHash As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents chkPath As System.Windows.Forms.CheckBox
    Friend WithEvents lvMain As System.Windows.Forms.ListView
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents sfdMain As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents ilIcons As System.Windows.Forms.ImageList

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFileRes))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblWait = New System.Windows.Forms.Label
        Me.btnCopy = New System.Windows.Forms.Button
        Me.chkPath = New System.Windows.Forms.CheckBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.lvMain = New System.Windows.Forms.ListView
        Me.chFile = New System.Windows.Forms.ColumnHeader
        Me.CHHash = New System.Windows.Forms.ColumnHeader
        Me.btnClose = New System.Windows.Forms.Button
        Me.sfdMain = New System.Windows.Forms.SaveFileDialog
        Me.ilIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblWait)
        Me.GroupBox1.Controls.Add(Me.btnCopy)
        Me.GroupBox1.Controls.Add(Me.chkPath)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.lvMain)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 248)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        '
        'lblWait
        '
        Me.lblWait.Location = New System.Drawing.Point(16, 16)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(445, 48)
        Me.lblWait.TabIndex = 4
        Me.lblWait.Text = "Please Wait"
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(216, 216)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.TabIndex = 3
        Me.btnCopy.Text = "Copy"
        '
        'chkPath
        '
        Me.chkPath.Checked = True
        Me.chkPath.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPath.Location = New System.Drawing.Point(376, 216)
        Me.chkPath.Name = "chkPath"
        Me.chkPath.Size = New System.Drawing.Size(96, 24)
        Me.chkPath.TabIndex = 2
        Me.chkPath.Text = "Save Full Path"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(296, 216)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save..."
        '
        'lvMain
        '
        Me.lvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chFile, Me.CHHash})
        Me.lvMain.FullRowSelect = True
        Me.lvMain.GridLines = True
        Me.lvMain.Location = New System.Drawing.Point(8, 72)
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Size = New System.Drawing.Size(464, 136)
        Me.lvMain.SmallImageList = Me.ilIcons
        Me.lvMain.TabIndex = 0
        Me.lvMain.View = System.Windows.Forms.View.Details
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
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(416, 256)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'sfdMain
        '
        Me.sfdMain.Filter = "Text file (*.txt)|*.txt|Text file (*.md5)|*.md5|XML file (*.xml)|*.xml"
        Me.sfdMain.Title = "Save hashlist"
        '
        'ilIcons
        '
        Me.ilIcons.ImageSize = New System.Drawing.Size(16, 16)
        Me.ilIcons.ImageStream = CType(resources.GetObject("ilIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmFileRes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(494, 282)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFileRes"
        Me.ShowInTaskbar = False
        Me.Text = "Files hash result"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
