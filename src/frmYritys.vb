Public Class frmYritys

    Private Sub frmYritys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HaeYritys()
        ' HaeYritys leaves the discount column setting out; it is shown as the program uses it.
        cheAleSarake.Checked = NäytäAlennus
    End Sub

    Private Sub btnTallenna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTallenna.Click
        TallennaYritys()
        'Ohjelma käyttää heti uusia tietoja:
        HaePerustiedot()
        Me.Close()
    End Sub

    Private Sub btnSulje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSulje.Click
        Me.Close()
    End Sub

End Class
