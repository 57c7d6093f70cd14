Imports System.Reflection

''' <summary>
''' Answers the modal windows that a step opens, as a user would: each message box (keeping its
''' text), Yes/No boxes with the given answers in turn, and the file dialog with the given file
''' (or Cancel where none is given).
''' </summary>
Public Class Modalni
    Public ReadOnly Poruke As New List(Of String)
    Private ReadOnly odgovori As Queue(Of DialogResult)
    Private ReadOnly datoteka As String
    Private cekanje As Integer

    Private Sub New(ByVal datoteka As String, ByVal odgovori() As DialogResult)
        Me.datoteka = datoteka
        Me.odgovori = New Queue(Of DialogResult)(odgovori)
    End Sub

    Public Shared Function Pokreni(ByVal korak As Action, ByVal ParamArray odgovori() As DialogResult) As Modalni
        Return PokreniSDatotekom(korak, Nothing, odgovori)
    End Function

    Public Shared Function PokreniSDatotekom(ByVal korak As Action, ByVal datoteka As String, ByVal ParamArray odgovori() As DialogResult) As Modalni
        Dim m As New Modalni(datoteka, odgovori)
        Dim sat As New Timer With {.Interval = 50}
        AddHandler sat.Tick, AddressOf m.Odgovaraj
        sat.Start()
        Try
            korak()
        Finally
            sat.Stop()
            sat.Dispose()
        End Try
        Return m
    End Function

    Private Sub Odgovaraj(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Poruke.Add(CStr(Polje(f, "msgbox_text")))
                If CType(Polje(f, "msgbox_buttons"), MessageBoxButtons) = MessageBoxButtons.OK Then
                    f.DialogResult = DialogResult.OK
                Else
                    f.DialogResult = odgovori.Dequeue()
                End If
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                If datoteka Is Nothing Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    ' Mono's dialog may first show a message box of its own; the file is given once none is open.
                    Dim dijalog As Form = f
                    If Application.OpenForms.OfType(Of Form).Any(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible) Then Continue For
                    cekanje += 1
                    If cekanje > 200 Then f.DialogResult = DialogResult.Cancel
                    If cekanje Mod 10 <> 1 Then Continue For
                    f.BeginInvoke(New Action(Sub()
                                                 Kontrole(dijalog).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = datoteka
                                                 Kontrole(dijalog).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                             End Sub))
                End If
            End If
        Next
    End Sub

    Private Shared Function Polje(ByVal o As Object, ByVal ime As String) As Object
        Return o.GetType().GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Public Shared Function Kontrole(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Kontrole(k)))
    End Function

    ''' <summary>Types into a bound control and leaves it, so its binding takes the value.</summary>
    Public Shared Sub Upisi(ByVal c As Control, ByVal tekst As String)
        c.Text = tekst
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Types into a grid's cell, as the keyboard does, and leaves the edit open.</summary>
    Public Shared Sub UpisiUCeliju(ByVal g As DataGridView, ByVal stupac As Integer, ByVal redak As Integer, ByVal tekst As String)
        g.CurrentCell = g(stupac, redak)
        g.BeginEdit(True)
        g.EditingControl.Text = tekst
    End Sub

    ''' <summary>Chooses a value in a grid's combo cell, as a user picks it from the list.</summary>
    Public Shared Sub IzaberiUCeliji(ByVal g As DataGridView, ByVal stupac As Integer, ByVal redak As Integer, ByVal vrijednost As Object)
        g.CurrentCell = g(stupac, redak)
        g.BeginEdit(True)
        Dim izbor = CType(g.EditingControl, ComboBox)
        izbor.SelectedValue = vrijednost
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(izbor, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>A mouse click on a grid's cell, or a double click, as the mouse gives it.</summary>
    Public Shared Sub KlikNaCeliju(ByVal g As DataGridView, ByVal stupac As Integer, ByVal redak As Integer, Optional ByVal dvaput As Boolean = False)
        Dim r = g.GetCellDisplayRectangle(stupac, redak, False)
        Dim m As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each dogadjaj In If(dvaput, {"OnMouseDown", "OnMouseUp", "OnMouseDown", "OnDoubleClick", "OnMouseUp"}, {"OnMouseDown", "OnMouseUp"})
            Cursor.Position = g.PointToScreen(m.Location)
            GetType(DataGridView).GetMethod(dogadjaj, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {If(dogadjaj = "OnDoubleClick", EventArgs.Empty, m)})
        Next
    End Sub

    ''' <summary>A click on a control, as the mouse gives it (Labels serve as buttons here).</summary>
    Public Shared Sub Klik(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Class
