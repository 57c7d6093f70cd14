Imports Dnevnik.logbookDataSetTableAdapters

''' <summary>The data layer on SQLite: UpdateAll's inserts, changes and deletes, and scalar queries with no row.</summary>
Public Class TableAdaptersTests
    Inherits DnevnikTest

    ''' <summary>
    ''' One UpdateAll inserts an investor and a project and deletes an existing investor. A second
    ''' call then saves an edit to the newly inserted row.
    ''' </summary>
    <Test> Public Sub UpdateAllUmecceMijenjaIBrise()
        Dim ds As New Global.Dnevnik.logbookDataSet()
        Dim investitori As New investitoriTableAdapter()
        Dim projekti As New projektiosnovnaTableAdapter()
        Dim upravitelj As New TableAdapterManager With {.investitoriTableAdapter = investitori, .projektiosnovnaTableAdapter = projekti}
        DodajInvestitora("Stari", "")
        ' "Stari" is loaded into the data set so it can be deleted from there.
        investitori.Fill(ds.investitori)

        Dim novi = ds.investitori.AddinvestitoriRow("Novi", "", "", "", "", "novi@x.hr", "")
        Dim projekt = ds.projektiosnovna.NewprojektiosnovnaRow()
        projekt.naziv = "Kuća"
        projekt.Investitor = 1
        ds.projektiosnovna.AddprojektiosnovnaRow(projekt)
        ds.investitori(0).Delete()
        upravitelj.UpdateAll(ds)
        novi.Email = "promijenjen@x.hr"
        ' This second call only updates the row because the first call gave novi its database ID
        ' and accepted its changes.
        upravitelj.UpdateAll(ds)

        Assert.AreEqual("Novi|promijenjen@x.hr", Sql("SELECT group_concat(Naziv || '|' || Email) FROM investitori"))
        ' Matching IDs show that keys generated by the database are written back into the inserted
        ' rows.
        Assert.AreEqual(novi.ID, CInt(Sql("SELECT ID FROM investitori")))
        Assert.AreEqual(projekt.ID, CInt(Sql("SELECT ID FROM projektiosnovna WHERE naziv = 'Kuća'")))
        ' After both calls the data set holds no pending changes.
        Assert.IsFalse(ds.HasChanges())
    End Sub

    ''' <summary>
    ''' Scalar queries that match no row return Nothing instead of throwing.
    ''' </summary>
    <Test> Public Sub SkalarniUpitBezRedaDajeNothing()
        Dim djelatnici As New djelatniciTableAdapter()
        Assert.IsNull(djelatnici.Lozinkadjelatnika("Nitko"))
        Assert.IsNull(New sati2TableAdapter().datumistekapobrojuwin("nema"))
        Assert.AreEqual("admin", djelatnici.Lozinkadjelatnika("Administrator"))
    End Sub
End Class
