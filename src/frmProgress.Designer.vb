#If _MyType = "WindowsForms" Then
Partial Class frmProgress
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents boxTotal As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents boxCurrent As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.boxTotal = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.boxCurrent = New System.Windows.Forms.GroupBox
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.Cancel = New System.Windows.Forms.Button
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.boxTotal.SuspendLayout()
        Me.boxCurrent.SuspendLayout()
        Me.SuspendLayout()
        '
        'boxTotal
        '
        Me.boxTotal.Controls.Add(Me.ProgressBar1)
        Me.boxTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxTotal.Location = New System.Drawing.Point(8, 8)
        Me.boxTotal.Name = "boxTotal"
        Me.boxTotal.Size = New System.Drawing.Size(280, 56)
        Me.boxTotal.TabIndex = 0
        Me.boxTotal.TabStop = False
        Me.boxTotal.Text = "GroupBox1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 24)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(264, 23)
        Me.ProgressBar1.TabIndex = 0
        '
        'boxCurrent
        '
        Me.boxCurrent.Controls.Add(Me.ProgressBar2)
        Me.boxCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxCurrent.Location = New System.Drawing.Point(8, 72)
        Me.boxCurrent.Name = "boxCurrent"
        Me.boxCurrent.Size = New System.Drawing.Size(280, 56)
        Me.boxCurrent.TabIndex = 1
        Me.boxCurrent.TabStop = False
        Me.boxCurrent.Text = "GroupBox2"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(8, 24)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(264, 23)
        Me.ProgressBar2.TabIndex = 0
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(112, 136)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.TabIndex = 1
        Me.Cancel.Text = "Button1"
        '
        'tmrMain
        '
        Me.tmrMain.Enabled = True
        Me.tmrMain.Interval = 500
        '
        'frmProgress
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(294, 162)
        Me.Controls.Add(Me.boxCurrent)
        Me.Controls.Add(Me.boxTotal)
        Me.Controls.Add(Me.Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmProgress"
        Me.Text = "Hashing in progress..."
        Me.boxTotal.ResumeLayout(False)
        Me.boxCurrent.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
End Class


#End If
