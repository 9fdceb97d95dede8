' Sends one e-mail with a single file attachment over SMTP from a dialog. On load it fills in the
' sender, recipient, subject and attachment path, then places itself offset from frmMDIpää. OK
' validates the fields, builds and sends the message, then closes with DialogResult.OK. Cancel
' closes with DialogResult.Cancel.
Imports System.Net.Mail

Public Class frmMail

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Checks run in order: recipient, sender, then SMTP host. The first empty one stops the
        ' send and focuses its box; the host has no box to focus.
        If txtTo.Text = "" Then
            MessageBox.Show("Vastaanottaja puuttuu!", "Varoitus")
            txtTo.Select()
            Exit Sub
        End If

        If txtFrom.Text = "" Then
            MessageBox.Show("Lähettäjä puuttuu!", "Varoitus")
            txtFrom.Select()
            Exit Sub
        End If

        If SMTP = "" Then
            MessageBox.Show("SMTP-palvelimen osoite puuttuu!", "Varoitus")
            Exit Sub
        End If

        Dim Mail As New MailMessage
        Dim SmtpMail As New SmtpClient(SMTP)
        Try
            Dim Attachment As Attachment

            Cursor.Current = Cursors.WaitCursor

            Mail.From = New MailAddress(txtFrom.Text)
            ' A malformed address throws here and goes to the Catch, so the dialog stays open for
            ' correction.
            Mail.To.Add(txtTo.Text)
            Mail.Subject = txtHeader.Text
            Mail.Body = txtBody.Text

            ' Opening the attachment from the path in txtLiite throws before sending if the file
            ' is missing.
            Attachment = New Attachment(txtLiite.Text)
            Mail.Attachments.Add(Attachment)

            SmtpMail.Port = 25
            SmtpMail.Send(Mail)

            Cursor.Current = Cursors.Default
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

            Attachment.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "OK_Button_Click")
        Finally
            ' Releases the attachment's file also when sending fails.
            Mail.Attachments.Dispose()
            Mail.Dispose()
            SmtpMail.Dispose()
        End Try

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmMail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFrom.Text = Sähköposti
        txtTo.Text = frmMDIpää.txtMaSähköposti.Text
        txtHeader.Text = "Lasku"
        txtLiite.Text = Datapolku & "\Lasku_liite.pdf"

        Me.Left = (frmMDIpää.Left) + 40
        Me.Top = (frmMDIpää.Top) + 60

        ' The load still completes when the host is empty; OK repeats this check before sending.
        If SMTP = "" Then
            MessageBox.Show("SMTP-palvelimen osoite puuttuu!" & Environment.NewLine _
                            & "Lisää palvelin perustietoihin.", "Varoitus")
            Exit Sub
        End If

    End Sub

End Class
