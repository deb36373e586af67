''' <summary>
''' Used around MessageBox.Show: while the block runs, a timer moves the message box that opens
''' to the centre of the owner form. Plain Windows Forms, no system calls.
''' </summary>
Public Class Centered_MessageBox
    Implements IDisposable

    Private ReadOnly _owner As Form
    Private WithEvents _ajastin As New Timer With {.Interval = 10}

    Public Sub New(ByVal owner As Form)
        _owner = owner
        _ajastin.Start()
    End Sub

    Private Sub _ajastin_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _ajastin.Tick
        Dim laatikko As Form = Form.ActiveForm
        If laatikko Is Nothing OrElse laatikko Is _owner Then Return
        _ajastin.Stop()
        laatikko.Location = New Point(_owner.Left + (_owner.Width - laatikko.Width) \ 2, _owner.Top + (_owner.Height - laatikko.Height) \ 2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _ajastin.Dispose()
    End Sub
End Class
