Partial Class frmComp
    Inherits System.Windows.Forms.Form

    'Eseguire l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Friend WithEvents Verification As System.Windows.Forms.GroupBox
    Friend WithEvents chname As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGiven As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCalculated As System.Windows.Forms.ColumnHeader
    Friend WithEvents chExplain As System.Windows.Forms.ColumnHeader
    Friend WithEvents ilIcons As System.Windows.Forms.ImageList
    Friend WithEvents lvMain As System.Windows.Forms.ListView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblWait As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComp))
        Me.Verification = New System.Windows.Forms.GroupBox
        Me.lvMain = New System.Windows.Forms.ListView
        Me.chname = New System.Windows.Forms.ColumnHeader
        Me.chExplain = New System.Windows.Forms.ColumnHeader
        Me.chGiven = New System.Windows.Forms.ColumnHeader
        Me.chCalculated = New System.Windows.Forms.ColumnHeader
        Me.ilIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.lblWait = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Verification.SuspendLayout()
        Me.SuspendLayout()
        '
        'Verification
        '
        Me.Verification.Controls.Add(Me.lvMain)
        Me.Verification.Controls.Add(Me.lblWait)
        Me.Verification.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Verification.Location = New System.Drawing.Point(0, 0)
        Me.Verification.Name = "Verification"
        Me.Verification.Size = New System.Drawing.Size(592, 248)
        Me.Verification.TabIndex = 0
        Me.Verification.TabStop = False
        Me.Verification.Text = "Verification"
        '
        'lvMain
        '
        Me.lvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chname, Me.chExplain, Me.chGiven, Me.chCalculated})
        Me.lvMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvMain.FullRowSelect = True
        Me.lvMain.GridLines = True
        Me.lvMain.Location = New System.Drawing.Point(8, 72)
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Size = New System.Drawing.Size(576, 168)
        Me.lvMain.SmallImageList = Me.ilIcons
        Me.lvMain.TabIndex = 0
        Me.lvMain.UseCompatibleStateImageBehavior = False
        Me.lvMain.View = System.Windows.Forms.View.Details
        '
        'chname
        '
        Me.chname.Text = "Filename"
        Me.chname.Width = 250
        '
        'chExplain
        '
        Me.chExplain.Text = "Information"
        Me.chExplain.Width = 150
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
        'ilIcons
        '
        Me.ilIcons.ImageStream = CType(resources.GetObject("ilIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ilIcons.Images.SetKeyName(0, "")
        Me.ilIcons.Images.SetKeyName(1, "")
        Me.ilIcons.Images.SetKeyName(2, "")
        Me.ilIcons.Images.SetKeyName(3, "")
        Me.ilIcons.Images.SetKeyName(4, "")
        '
        'lblWait
        '
        Me.lblWait.Location = New System.Drawing.Point(16, 24)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(560, 40)
        Me.lblWait.TabIndex = 2
        Me.lblWait.Text = "MDChecker is calculating hashes for files in order to verify them. Please be pati" & _
        "ent."
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(512, 256)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'frmComp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(594, 282)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Verification)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmComp"
        Me.ShowInTaskbar = False
        Me.Text = "Hash verification"
        Me.Verification.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
