''' <summary>
''' Form for creating one project: Load adds a new projektiosnovna row through the binding, Label11
''' writes it with the table adapter and closes, and Label7 closes only after the user confirms.
''' </summary>
Public Class noviprojekt

    Private Sub noviprojekt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)

        'novi projekt je aktivan i počinje danas; stvarni kraj dobiva datum jer projekt pod Monom
        'ne veže prazan datum na svoj DateTimePicker
        With Me.LogbookDataSet.projektiosnovna
            ' Defaults must be set before AddNew, since a row takes them when it is created.
            .aktivanColumn.DefaultValue = True
            .datumpocetkaColumn.DefaultValue = Today
            .planiranikrajColumn.DefaultValue = Today
            .stvarnikrajColumn.DefaultValue = Today
        End With
        Me.ProjektiosnovnaBindingSource.AddNew()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Me.ValidateChildren()
        ' EndEdit puts the pending new row into the table; before that, Update finds no Added row
        ' to insert.
        Me.ProjektiosnovnaBindingSource.EndEdit()
        Me.ProjektiosnovnaTableAdapter.Update(Me.LogbookDataSet.projektiosnovna)
        Me.Close()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim msg As MsgBoxResult
        msg = MsgBox("Odbaciti promjene?", MsgBoxStyle.YesNo)
        If msg = vbYes Then
            Me.Close()
        End If
    End Sub
End Class
