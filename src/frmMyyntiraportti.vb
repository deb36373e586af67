''' <summary>
''' Collects a month and year for the sales report, and the preview dialog then reads both values
''' from this form.
''' </summary>
Public Class frmMyyntiraportti

    Private Sub frmMyyntiraportti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults to today's month as a number without a leading zero, e.g. March gives "3".
        cboKuukausi.Text = Month(Today).ToString
        txtVuosi.Text = Year(Today).ToString
    End Sub

    'TulostusMyyntiraportti lukee kuukauden ja vuoden tältä lomakkeelta:
    Private Sub btnNäytä_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNäytä.Click
        If Not IsNumeric(txtVuosi.Text) Then
            MessageBox.Show("Vuosi puuttuu.")
            txtVuosi.Select()
            Exit Sub
        End If
        ' Using disposes the preview once its modal dialog returns.
        Using esikatselu As New TulostusMyyntiraportti
            esikatselu.ShowDialog()
        End Using
    End Sub

    Private Sub btnSulje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSulje.Click
        Me.Close()
    End Sub

End Class
