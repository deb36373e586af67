''' <summary>
''' A message box shown above every other window: its owner is a hidden top-most form.
''' </summary>
Public Class clsTopMostMessageBox
    Public Shared Function Show(ByVal title As String, ByVal text As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Using päällä As New Form With {.TopMost = True, .ShowInTaskbar = False, .Size = New Size(1, 1), .StartPosition = FormStartPosition.CenterScreen}
            Return MessageBox.Show(päällä, text, title, buttons, icon)
        End Using
    End Function
End Class
