''' <summary>
''' Shows the application version and turns parts of three labels into links that open the exact
''' text each link covers.
''' </summary>
Public Class frmInfo

    Private Sub frmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version: " & My.Application.Info.Version.ToString
        ' Each pair is a start index and length within the label text, and VisitLink opens that
        ' substring, so the ranges must match the text.
        lblMail.Links.Add(34, 28)
        lblHomepage.Links.Add(13, 27)
        lblLicense.Links.Add(19, 61)

    End Sub

    Private Sub VisitLink(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                 Handles lblMail.LinkClicked, lblHomepage.LinkClicked, lblLicense.LinkClicked

        Try
            ' A failure to start the target, including a range past the end of the text, falls
            ' through to the error message.
            Process.Start(CType(sender, Windows.Forms.LinkLabel).Text.Substring(e.Link.Start, e.Link.Length))
        Catch ex As Exception
            MessageBox.Show("Die URL scheint nicht erreichbar zu sein. Versuchen Sie es später erneut.", _
                            "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
