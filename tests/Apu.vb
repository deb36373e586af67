Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Test helpers: the program's main window as the program starts it, clicks as a user makes
''' them, and a timer that answers the message boxes and dialogs that open meanwhile.
''' </summary>
Public Module Apu
    ''' <summary>"caption: text" of every message box shown, in order.</summary>
    Public ReadOnly Viestit As New List(Of String)
    ''' <summary>The answer given to the next message box that asks a question.</summary>
    Public Vastaus As DialogResult = DialogResult.Yes
    Private ReadOnly Toimet As New List(Of Func(Of Form, Boolean))
    Private WithEvents Ajastin As New Timer With {.Interval = 30}

    ''' <summary>The main window, started (Load run) on first use.</summary>
    Public Function Pää() As frmMDIpää
        Dim f As frmMDIpää = YleisLastu.My.MyProject.Forms.frmMDIpää
        Ajastin.Start()
        If Not f.Visible Then
            f.Show()
            Application.DoEvents()
        End If
        Return f
    End Function

    ''' <summary>When a window of type T opens, runs the action on it once.</summary>
    Public Sub Kun(Of T As Form)(ByVal toimi As Action(Of T))
        Toimet.Add(Function(f As Form)
                       If Not TypeOf f Is T OrElse Not f.Visible OrElse Not f.Modal Then Return False
                       ' Posted, not run inside Tick, so the timer still answers the message boxes
                       ' that the action opens.
                       f.BeginInvoke(Sub() toimi(CType(f, T)))
                       Return True
                   End Function)
    End Sub

    ''' <summary>Drops the actions whose windows did not open.</summary>
    Public Sub Peru()
        Toimet.Clear()
    End Sub

    ''' <summary>Opens a saved invoice by its number through File > Hallinnoi laskuja.</summary>
    Public Sub AvaaLasku(ByVal numero As String)
        Kun(Of frmValitseLasku)(Sub(d)
                                    Dim r As DataGridViewRow = d.LaskutDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("Laskunumero").Value.ToString = numero)
                                    d.LaskutDataGridView.CurrentCell = r.Cells("Laskunumero")
                                    d.btnAvaa.PerformClick()
                                End Sub)
        Valitse(Pää().HallinnoiLaskujaToolStripMenuItem)
    End Sub

    Private Sub Ajastin_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ajastin.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim teksti As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Viestit.Add(f.Text & ": " & CStr(teksti.GetValue(f)))
                Console.WriteLine("Viesti: " & Viestit.Last())
                Dim napit As IEnumerable(Of Button) = f.Controls.OfType(Of Button)()
                Dim nappi As Button = napit.FirstOrDefault(Function(b) b.DialogResult = Vastaus)
                If nappi Is Nothing Then nappi = napit.First()
                nappi.PerformClick()
                Return
            End If
            For Each toimi As Func(Of Form, Boolean) In Toimet.ToList()
                If toimi(f) Then
                    Toimet.Remove(toimi)
                    Return
                End If
            Next
        Next
    End Sub

    ''' <summary>Answers the next file dialog with the given file.</summary>
    Public Sub ValitseTiedosto(ByVal polku As String)
        Kun(Of Form)(Sub(d)
                         Dim nimi As ComboBox = d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                         nimi.Text = polku
                         d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Answers the next input box with the given text.</summary>
    Public Sub Kirjoita(ByVal teksti As String)
        Kun(Of Form)(Sub(d)
                         d.Controls.OfType(Of TextBox)().First().Text = teksti
                         d.AcceptButton.PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Clicks a button as a user does: its tab is brought forward first.</summary>
    Public Sub Paina(ByVal nappi As Control)
        Dim c As Control = nappi.Parent
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        Application.DoEvents()
        Assert.That(nappi.Enabled, [Is].True, nappi.Name & " ei ole käytettävissä")
        ' A mouse click focuses the button first, so the tab page's Enter comes before Click.
        nappi.Focus()
        Application.DoEvents()
        ' The designer hides some controls (the holder's block, the waybill button); their code is
        ' reached through the same Click event.
        Tapahtuma(nappi, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Valitse(ByVal valikko As ToolStripMenuItem)
        Assert.That(valikko.Enabled, [Is].True, valikko.Name)
        valikko.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's protected event method, as Windows does (OnLostFocus, ...).</summary>
    Public Sub Tapahtuma(ByVal c As Control, ByVal nimi As String, ByVal e As EventArgs)
        c.GetType().GetMethod(nimi, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, New Object() {e})
        Application.DoEvents()
    End Sub

    ''' <summary>The first value of a query on the program's database file.</summary>
    Public Function Kysy(ByVal sql As String, ByVal ParamArray arvot() As Object) As Object
        Return KysyKannasta(Tietokanta(), sql, arvot)
    End Function

    Public Function KysyKannasta(ByVal kanta As String, ByVal sql As String, ByVal ParamArray arvot() As Object) As Object
        Using yhteys As New SqliteConnection("Data Source=" & kanta & ";Version=3")
            yhteys.Open()
            Using komento As SqliteCommand = yhteys.CreateCommand()
                komento.CommandText = sql
                For Each a As Object In arvot
                    komento.Parameters.Add(New SqliteParameter() With {.Value = a})
                Next
                Return komento.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function Tietokanta() As String
        Return IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "YleisLastu.lda")
    End Function

    ''' <summary>A new invoice with a new owner, who is also the payer.</summary>
    Public Function UusiLaskuOmistajalla(ByVal nimi As String) As frmMDIpää
        Dim f As frmMDIpää = Pää()
        Valitse(f.UuusiLaskuToolStripMenuItem)
        Paina(f.btnUusiAsiakas)
        f.txtAsiakkaanNimi.Text = nimi
        Paina(f.btnTallennaAsiakas)
        Return f
    End Function

    ''' <summary>Adds a work row through Lisää/Tallenna.</summary>
    Public Sub LisääRivi(ByVal f As frmMDIpää, ByVal selite As String, ByVal määrä As String, ByVal hinta As String)
        Paina(f.btnLisääTallenna)
        f.txtSelite.Text = selite
        f.txtMäärä.Text = määrä
        f.txtAHinta.Text = hinta
        Paina(f.btnLisääTallenna)
    End Sub
End Module
