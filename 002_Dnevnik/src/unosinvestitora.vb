''' <summary>
''' Form for entering one investor: loading it adds a blank row for the bound fields, one label
''' commits that row to the investitori table and has admin and projekt refresh their investor lists
''' before closing, and another closes without saving after a Yes confirmation.
''' </summary>
Public Class unosinvestitora

    Private Sub InvestitoriBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.InvestitoriBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LogbookDataSet)

    End Sub

    Private Sub unosinvestitora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InvestitoriBindingSource.AddNew()
    End Sub

  
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Me.ValidateChildren()
        ' Ending the edit first pushes the typed values into the row, so Update writes them.
        Me.InvestitoriBindingSource.EndEdit()
        Me.InvestitoriTableAdapter.Update(Me.LogbookDataSet.investitori)
        admin.osvjeziinvestitore()
        projekt.osvjeziinvestitore()
        Me.Close()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim KontrolniUpit As MsgBoxResult
        KontrolniUpit = MsgBox("Odbaciti promjene?", MsgBoxStyle.YesNo)

        ' Answering No keeps the form open with its unsaved input.
        If KontrolniUpit = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
