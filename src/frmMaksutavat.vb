''' <summary>
''' Maintains the payment-method table. Additions and deletions go to tblMaksutavat through
''' SuoritaSQL, and after each change Näytä refills this list from the main window's payment-method
''' combo box.
''' </summary>
Public Class frmMaksutavat

    Private Sub frmMaksutavat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Näytä()
    End Sub

    'Pääikkunan maksutapalista ja sama lista tähän:
    Private Sub Näytä()
        HaeMaksutavat()
        lstMaksutavat.Items.Clear()
        For Each tapa As Object In frmMDIpää.cboMaksutapa.Items
            lstMaksutavat.Items.Add(tapa)
        Next
    End Sub

    Private Sub btnLisää_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLisää.Click
        ' An empty box adds nothing, but text made only of spaces is not stopped here.
        If txtTapa.Text = "" Then Exit Sub
        SuoritaSQL("INSERT INTO tblMaksutavat (Tapa) VALUES (?)", txtTapa.Text)
        txtTapa.Text = ""
        Näytä()
    End Sub

    Private Sub btnPoista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoista.Click
        If lstMaksutavat.SelectedItem Is Nothing Then Exit Sub
        ' Rows match by their Tapa text, so every row with that text is deleted.
        SuoritaSQL("DELETE FROM tblMaksutavat WHERE Tapa = ?", lstMaksutavat.SelectedItem)
        Näytä()
    End Sub

    Private Sub btnSulje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSulje.Click
        Me.Close()
    End Sub

End Class
