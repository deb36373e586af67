Imports System.Net.Mail

Public Class frmMailCSV

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If txtTo.Text = "" Then
            MessageBox.Show("Vastaanottaja puuttuu!", "Varoitus")
            txtTo.Select()
            Return
        End If

        If txtFrom.Text = "" Then
            MessageBox.Show("Lähettäjä puuttuu!", "Varoitus")
            txtFrom.Select()
            Return
        End If

        ' SMTP is not edited in this form, so there is no field to focus.
        If SMTP = "" Then
            MessageBox.Show("SMTP-palvelimen osoite puuttuu!", "Varoitus")
            Return
        End If

        ' Instantiate a new instance of the MailMessage
        Dim mail As New System.Net.Mail.MailMessage()
        Dim client As New System.Net.Mail.SmtpClient(SMTP)
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Set some of the MailMessage properties

            mail.From = New System.Net.Mail.MailAddress(txtFrom.Text)
            mail.To.Add(txtTo.Text)
            mail.Subject = txtHeader.Text
            mail.Body = txtBody.Text

            ' The attachment opens the file path at once, so a bad or empty path fails before
            ' sending.
            Dim attachment As New System.Net.Mail.Attachment(txtLiite.Text)
            mail.Attachments.Add(attachment)


            client.Port = 25

            ' Send the message
            client.Send(mail)
            System.Windows.Forms.Cursor.Current = Cursors.Default

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
            ' The attachment holds the file open until disposed; after a failed send the message
            ' releases it below.
            attachment.Dispose() 'Ohjelmaa ei kaadeta, mutta tiedostoa ei saa avata, koska attachment on avoinnaa! Muista viedä lähetetty sähköpostiin, mutta tiedosta lähetyksen jälkeen
        Catch ex As Exception
            ' Any failure here, such as a malformed address, a missing attachment file or an SMTP
            ' error, shows the message and leaves the dialog open for correction.
            MessageBox.Show(ex.Message, "OK_Button_Click")
        Finally
            mail.Dispose()
            client.Dispose()
        End Try

    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmMailCSV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFrom.Text = Sähköposti
        txtTo.Text = ""
        ' For example, month 3 and year 2024 give "Kuukauden 3/2024 laskut".
        txtHeader.Text = "Kuukauden " & CSVkuu & "/" & CSVvuosi & " laskut"
        txtLiite.Text = CSVpolku

        Me.Left = YleisLastu.frmMDIpää.Left + 40
        Me.Top = YleisLastu.frmMDIpää.Top + 60

        If SMTP = "" Then
            MessageBox.Show("SMTP-palvelimen osoite puuttuu!" + Environment.NewLine + "Lisää palvelin perustietoihin.", "Varoitus")
            Return
        End If

    End Sub

End Class
