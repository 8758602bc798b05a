''' <summary>
''' Shows an about box: on load it fills in the application and runtime versions and attaches link
''' targets to three link labels, whose click handlers pass the stored target to Process.Start; the
''' close button just closes the form.
''' </summary>
Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblver.Text = Application.ProductVersion
        lblframe.Text = "Running on .NET FrameWork " & Environment.Version.ToString
        Me.LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, "http:\\www.softwarehome.example\software#md5checker")
        Me.LinkLabel2.Links.Add(0, LinkLabel2.Text.Length, "mailto:md5checker@softwarehome.example")

        ' Only the trailing "quanoto" part of the label becomes a link: for a 20-character text it
        ' starts at 13 and spans 7 characters, so the text has to end with that word for the range
        ' to line up.
        llblCred.Links.Add(llblCred.Text.Length - "quanoto".Length, "quanoto".Length, "http://graphicsartist.example/")

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        If Nothing <> e.Link.LinkData Then
            Process.Start(e.Link.LinkData)
        End If
    End Sub

    Private Sub lblframe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblframe.Click

    End Sub

    Private Sub llblCred_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblCred.LinkClicked
        Process.Start(e.Link.LinkData)
    End Sub
End Class
