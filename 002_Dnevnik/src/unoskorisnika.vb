''' <summary>
''' A form that starts with a new blank djelatnici row for the bound fields to fill. Label11 writes
''' that row to the database, calls osvjezidjelatnike on admin and projekt, and closes; Label7
''' closes without writing, after confirmation.
''' </summary>
Public Class unoskorisnika
    Private Sub DjelatniciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DjelatniciBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LogbookDataSet)

    End Sub

    Private Sub unoskorisnika_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DjelatniciBindingSource.AddNew()
        ' Mono can't turn an empty Kategorija into a number (.NET gives DBNull), and then keeps the window open.
        AddHandler KategorijaTextBox.DataBindings("Text").Parse, Sub(s, ev) If ev.Value = "" Then ev.Value = DBNull.Value

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Me.ValidateChildren()
        ' EndEdit commits the pending bound values into the row; Update would otherwise not see
        ' the new entry.
        Me.DjelatniciBindingSource.EndEdit()
        Me.DjelatniciTableAdapter.Update(Me.LogbookDataSet.djelatnici)
        ' Called only after Update, so both forms act on the written row.
        admin.osvjezidjelatnike()
        projekt.osvjezidjelatnike()
        Me.Close()

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim msg As MsgBoxResult
        msg = MsgBox("Odbaciti promjene?", MsgBoxStyle.YesNo)
        ' Only Yes closes; No leaves the form open with its edits.
        If msg = vbYes Then
            Me.Close()
        End If
    End Sub
End Class
