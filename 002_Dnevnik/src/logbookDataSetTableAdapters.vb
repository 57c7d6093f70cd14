'''<summary>
'''The table adapters of logbookDataSet. SQLite (Mono.Data.Sqlite) stands in for the Access engine:
'''the connection string is the program's connectionStrings entry that DatabaseSetup writes, else
'''My.Settings.logbookConnectionString; SQLite ignores its "Provider=...;" part. Every query takes
'''its values as parameters.
'''</summary>
Namespace logbookDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' True makes FillBy empty the table before loading; with False the data adapter appends
        ''' rows, or refreshes those that match on a primary key.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        '''<summary>The table that Update writes to; the query adapters have none.</summary>
        Protected Overridable ReadOnly Property TableName() As String
            Get
                ' Empty here; each table adapter returns its table name, which Update and the
                ' default SelectSql put in brackets.
                Return ""
            End Get
        End Property

        '''<summary>The query that Fill runs and the named queries narrow: the whole table, unless overridden.</summary>
        Protected Overridable ReadOnly Property SelectSql() As String
            Get
                ' The named queries append their WHERE and ORDER BY to this text, so an override
                ' must end where such a clause can follow; for djelatnici it reads SELECT * FROM
                ' [djelatnici].
                Return "SELECT * FROM [" & Me.TableName & "]"
            End Get
        End Property

        '''<summary>Mono's settings provider never reads the connectionStrings entry, only the setting's default.</summary>
        Protected Shared Function NewConnection() As SqliteConnection
            ' The key is the settings name of the connection string; without such an entry the
            ' setting's own value is used. Each call returns a new, closed connection that the
            ' caller disposes.
            Dim entry = System.Configuration.ConfigurationManager.ConnectionStrings("Dnevnik.My.MySettings.logbookConnectionString")
            Return New SqliteConnection(If(entry Is Nothing, My.Settings.logbookConnectionString, entry.ConnectionString))
        End Function

        Protected Shared Function NewCommand(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Return command
        End Function

        Protected Function FillBy(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using connection As SqliteConnection = NewConnection()
                ' The data adapter opens and closes the still-closed connection itself, so no Open
                ' is needed here; Fill returns how many rows it added or refreshed.
                Using adapter As New SqliteDataAdapter(NewCommand(connection, sql, values))
                    If Me.ClearBeforeFill Then dataTable.Clear()
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function

        '''<summary>The first column of the first row, or Nothing where there is none or it is NULL.</summary>
        Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using connection As SqliteConnection = NewConnection()
                connection.Open()
                ' ExecuteScalar gives Nothing when the query returns no row and a NULL first
                ' column is mapped to Nothing too, so callers check one case; other values keep
                ' the provider's type, so callers convert them, for example with CInt.
                Dim value As Object = NewCommand(connection, sql, values).ExecuteScalar()
                If value Is DBNull.Value Then Return Nothing
                Return value
            End Using
        End Function

        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using connection As SqliteConnection = NewConnection()
                connection.Open()
                ' Returns the number of rows changed, inserted or deleted.
                Return NewCommand(connection, sql, values).ExecuteNonQuery()
            End Using
        End Function

        Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
            ' For the two join adapters this runs their joined SelectSql.
            Return Me.FillBy(dataTable, Me.SelectSql)
        End Function

        Public Overridable Function Update(ByVal dataTable As DataTable) As Integer
            ' Unchanged rows are left out; deleted rows must be asked for by state, since Select
            ' without one returns only current rows.
            Return Me.Update(dataTable.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        '''<summary>Inserts, changes or deletes each row by its state; a new row takes the ID the database gave it.</summary>
        Public Overridable Function Update(ByVal dataRows() As DataRow) As Integer
            Dim count As Integer = 0
            ' An empty array returns before opening a connection, which also guards the read of
            ' dataRows(0) below.
            If dataRows.Length = 0 Then Return 0
            Using connection As SqliteConnection = NewConnection()
                connection.Open()
                ' Every column but ID, in table order; ID is left to the database and used only to
                ' find rows. All rows are taken to belong to the first row's table.
                Dim columns As New List(Of DataColumn)
                For Each column As DataColumn In dataRows(0).Table.Columns
                    If column.ColumnName <> "ID" Then columns.Add(column)
                Next
                ' For a table t with columns ID, a and b this gives INSERT INTO [t] ([a], [b])
                ' VALUES (@p0, @p1) and UPDATE [t] SET [a] = @p0, [b] = @p1 WHERE ID = @p2, the ID
                ' parameter coming after the columns.
                Dim insertSql As String = "INSERT INTO [" & Me.TableName & "] (" & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]")) & _
                                          ") VALUES (" & String.Join(", ", columns.Select(Function(c, i) "@p" & i)) & ")"
                Dim updateSql As String = "UPDATE [" & Me.TableName & "] SET " & String.Join(", ", columns.Select(Function(c, i) "[" & c.ColumnName & "] = @p" & i)) & _
                                          " WHERE ID = @p" & columns.Count
                ' All rows of one call share this transaction: an exception before Commit disposes
                ' it uncommitted, which rolls back every row of the call. It does not span calls,
                ' so UpdateAll's separate calls commit one by one.
                Using transaction As SqliteTransaction = connection.BeginTransaction()
                    For Each row As DataRow In dataRows
                        Dim values As New List(Of Object)
                        Dim sql As String
                        Select Case row.RowState
                            Case DataRowState.Added, DataRowState.Modified
                                For Each column As DataColumn In columns
                                    ' row(column) reads the Current version, so the new values are
                                    ' written.
                                    values.Add(row(column))
                                Next
                                sql = insertSql
                                If row.RowState = DataRowState.Modified Then
                                    ' The key comes from the Original version, so an ID changed in
                                    ' memory still updates the stored row; it binds last, as @pN
                                    ' after the N columns.
                                    values.Add(row("ID", DataRowVersion.Original))
                                    sql = updateSql
                                End If
                            Case DataRowState.Deleted
                                ' A deleted row exposes only its Original version, so reading its
                                ' current ID would throw.
                                values.Add(row("ID", DataRowVersion.Original))
                                sql = "DELETE FROM [" & Me.TableName & "] WHERE ID = @p0"
                            Case Else
                                ' Unchanged and detached rows run no command and add nothing to
                                ' the count.
                                Continue For
                        End Select
                        count += NewCommand(connection, sql, values.ToArray()).ExecuteNonQuery()
                        If row.RowState = DataRowState.Added Then
                            ' last_insert_rowid is per connection, so it must run on this one
                            ' right after the insert; the row, still Added, takes the database's
                            ' ID for later updates.
                            row("ID") = NewCommand(connection, "SELECT last_insert_rowid()", New Object() {}).ExecuteScalar()
                        End If
                    Next
                    transaction.Commit()
                End Using
            End Using
            ' Rows are accepted only after the commit: Added and Modified rows become Unchanged
            ' and Deleted rows leave the table. If anything threw above, no row is accepted and
            ' all stay pending for the next save.
            For Each row As DataRow In dataRows
                row.AcceptChanges()
            Next
            ' A sum of rows affected, so it counts rows written, not rows passed in.
            Return count
        End Function
    End Class

    Partial Public Class djelatniciTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "djelatnici"
            End Get
        End Property

        Public Overridable Function djelatnicipoabecedi(ByVal dataTable As logbookDataSet.djelatniciDataTable) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " ORDER BY Imeiprezime")
        End Function
        Public Overridable Function izbrojidjelatnike() As Object
            Return Me.Scalar("SELECT COUNT(*) FROM djelatnici")
        End Function
        ''' <summary>
        ''' Looks up by name: with several employees of the same name ExecuteScalar gives the first
        ''' row's value, and with none, Nothing.
        ''' </summary>
        Public Overridable Function Lozinkadjelatnika(ByVal Imeiprezime As String) As Object
            Return Me.Scalar("SELECT Lozinka FROM djelatnici WHERE Imeiprezime = @p0", Imeiprezime)
        End Function
        Public Overridable Function Kategorija(ByVal Imeiprezime As String) As Object
            Return Me.Scalar("SELECT Kategorija FROM djelatnici WHERE Imeiprezime = @p0", Imeiprezime)
        End Function
        Public Overridable Function IDdjelatnika(ByVal Imeiprezime As String) As Object
            Return Me.Scalar("SELECT ID FROM djelatnici WHERE Imeiprezime = @p0", Imeiprezime)
        End Function
        Public Overridable Function ImepoIDU(ByVal ID As Integer) As Object
            Return Me.Scalar("SELECT Imeiprezime FROM djelatnici WHERE ID = @p0", ID)
        End Function
        Public Overridable Function EMailpoIDU(ByVal ID As Integer) As Object
            Return Me.Scalar("SELECT Email FROM djelatnici WHERE ID = @p0", ID)
        End Function
    End Class

    Partial Public Class djelatnicinaprojektuTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "djelatnicinaprojektu"
            End Get
        End Property
    End Class

    Partial Public Class investitoriTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "investitori"
            End Get
        End Property

        Public Overridable Function Email_po_ID_investitora(ByVal ID As Integer) As Object
            Return Me.Scalar("SELECT Email FROM investitori WHERE ID = @p0", ID)
        End Function
    End Class

    Partial Public Class limitiprojektaTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "limitiprojekta"
            End Get
        End Property
    End Class

    Partial Public Class prekovremenisatiTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "prekovremenisati"
            End Get
        End Property
    End Class

    Partial Public Class projektiosnovnaTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "projektiosnovna"
            End Get
        End Property

        Public Overridable Function porednombrojuida(ByVal dataTable As logbookDataSet.projektiosnovnaDataTable) As Integer
            ' aktivan is tested as a truth value, so a project whose aktivan is 0 or NULL is left
            ' out; tables filled this way never hold inactive projects.
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE aktivan ORDER BY ID")
        End Function
        Public Overridable Function poIDUprojekta(ByVal dataTable As logbookDataSet.projektiosnovnaDataTable, ByVal ID As Integer) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE ID = @p0", ID)
        End Function
        Public Overridable Function obrisiizabrnaiprojekt(ByVal ID As Integer) As Integer
            ' Nothing is deleted: the project only gets aktivan = 0, so its hours and notices stay
            ' and it drops out of porednombrojuida.
            Return Me.Execute("UPDATE projektiosnovna SET aktivan = 0 WHERE ID = @p0", ID)
        End Function
        Public Overridable Function Investitor_po_IDU_projekta(ByVal ID As Integer) As Object
            Return Me.Scalar("SELECT Investitor FROM projektiosnovna WHERE ID = @p0", ID)
        End Function
    End Class

    Partial Public Class redovnisatiTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "redovnisati"
            End Get
        End Property
    End Class

    Partial Public Class obavijestiTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "obavijesti"
            End Get
        End Property

        Public Overridable Function ubacizapis(ByVal idprojekta As Object, ByVal korisnik As Object, ByVal tekstporuke As String, ByVal poslano As String, ByVal datum As Date) As Integer
            ' Writes straight to the database without a dataset row, so no table in memory sees it
            ' until refilled.
            Return Me.Execute("INSERT INTO obavijesti (idprojekta, korisnik, tekstporuke, poslano, datum) VALUES (@p0, @p1, @p2, @p3, @p4)", _
                              idprojekta, korisnik, tekstporuke, poslano, datum)
        End Function
    End Class

    Partial Public Class obavijestinacekanjuTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "obavijestinacekanju"
            End Get
        End Property

        Public Overridable Function obanacekanju(ByVal dataTable As logbookDataSet.obavijestinacekanjuDataTable, ByVal ID As Integer) As Integer
            ' Filters by the notice's own ID, not the project's.
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE ID = @p0", ID)
        End Function
        Public Overridable Function brisiobavijest(ByVal ID As Integer) As Integer
            Return Me.Execute("DELETE FROM obavijestinacekanju WHERE ID = @p0", ID)
        End Function
        Public Overridable Function brojneprocitanihobavijesti() As Object
            ' Counts every pending notice of every project, with no filter.
            Return Me.Scalar("SELECT COUNT(*) FROM obavijestinacekanju")
        End Function
    End Class

    Partial Public Class sati2TableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property TableName() As String
            Get
                Return "sati2"
            End Get
        End Property

        ''' <summary>
        ''' sati2 rows are found by brojwin; where several share one, the Scalar lookups return the
        ''' first row's value.
        ''' </summary>
        Public Overridable Function brojupisapobrojuwindowsa(ByVal brojwin As String) As Object
            Return Me.Scalar("SELECT COUNT(*) FROM sati2 WHERE brojwin = @p0", brojwin)
        End Function
        Public Overridable Function ubacinovikomp(ByVal sta As Integer, ByVal datump As Date, ByVal datumi As Date, ByVal brojwin As String) As Integer
            Return Me.Execute("INSERT INTO sati2 (sta, datump, datumi, brojwin) VALUES (@p0, @p1, @p2, @p3)", sta, datump, datumi, brojwin)
        End Function
        Public Overridable Function datumistekapobrojuwin(ByVal brojwin As String) As Object
            Return Me.Scalar("SELECT datumi FROM sati2 WHERE brojwin = @p0", brojwin)
        End Function
        Public Overridable Function statuspobrojulicence(ByVal brojwin As String) As Object
            Return Me.Scalar("SELECT sta FROM sati2 WHERE brojwin = @p0", brojwin)
        End Function
        Public Overridable Function updatelicence(ByVal brojwin As String) As Integer
            ' Sets sta to 1 on every row with that brojwin and returns how many changed, 0 when
            ' there is no such row.
            Return Me.Execute("UPDATE sati2 SET sta = 1 WHERE brojwin = @p0", brojwin)
        End Function
    End Class

    '''<summary>Logged hours with the project's number and the employee's name.</summary>
    Partial Public Class queryreportTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property SelectSql() As String
            Get
                ' Inner joins drop hours whose project or employee row is missing; inactive
                ' projects stay in, with aktivan returned as a column for callers to filter on.
                Return "SELECT r.ID, p.[broj projekta], d.Imeiprezime, r.datum, r.brojsati, r.opis, p.aktivan, r.brojprekovremenihsati " & _
                       "FROM redovnisati r JOIN projektiosnovna p ON p.ID = r.idprojekta JOIN djelatnici d ON d.ID = r.djelatnik"
            End Get
        End Property

        Public Overridable Function jedan_jedano_od_do(ByVal dataTable As logbookDataSet.queryreportDataTable, ByVal brojprojekta As String, ByVal djelatnik As String, ByVal datumod As Date, ByVal datumdo As Date) As Integer
            ' date() reduces the stored time and both bounds to the day, so the range includes
            ' both end days; bounds of the 1st and the 31st include an entry at 16:00 on the 31st.
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE p.[broj projekta] = @p0 AND d.Imeiprezime = @p1 AND date(r.datum) BETWEEN date(@p2) AND date(@p3) ORDER BY r.datum", _
                             brojprojekta, djelatnik, datumod, datumdo)
        End Function
        Public Overridable Function jedansviprojektioddo(ByVal dataTable As logbookDataSet.queryreportDataTable, ByVal djelatnik As String, ByVal datumod As Date, ByVal datumdo As Date) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE d.Imeiprezime = @p0 AND date(r.datum) BETWEEN date(@p1) AND date(@p2) ORDER BY r.datum", _
                             djelatnik, datumod, datumdo)
        End Function
        Public Overridable Function jedandjelatnik_jedanpr_bezlimita(ByVal dataTable As logbookDataSet.queryreportDataTable, ByVal djelatnik As String, ByVal brojprojekta As String) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE d.Imeiprezime = @p0 AND p.[broj projekta] = @p1 ORDER BY r.datum", djelatnik, brojprojekta)
        End Function
        Public Overridable Function sviradovinajednomprojektu(ByVal dataTable As logbookDataSet.queryreportDataTable, ByVal brojprojekta As String) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE p.[broj projekta] = @p0 ORDER BY r.datum", brojprojekta)
        End Function
        Public Overridable Function jedanprojektoddo(ByVal dataTable As logbookDataSet.queryreportDataTable, ByVal brojprojekta As String, ByVal datumod As Date, ByVal datumdo As Date) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " WHERE p.[broj projekta] = @p0 AND date(r.datum) BETWEEN date(@p1) AND date(@p2) ORDER BY r.datum", _
                             brojprojekta, datumod, datumdo)
        End Function
    End Class

    '''<summary>Each employee on each project, with the planned and worked hours and their values.</summary>
    Partial Public Class queryprojektiTableAdapter
        Inherits TableAdapterBase

        Protected Overrides ReadOnly Property SelectSql() As String
            Get
                ' Inner joins leave out assignments whose project or employee is missing; projects
                ' are returned whether active or not.
                Return "SELECT n.ID, p.[broj projekta], d.Imeiprezime, n.vrijednostsatarada, n.predvidjenbrojsati, n.[pred vidjenouKN], " & _
                       "n.odradjenoredovnihsati, n.odradjenoprekovrsati, n.odradjenoukupnosati, n.odradjeniredovnisatiuKN, " & _
                       "n.odradjeniprekovrsatiuKN, n.odradjenisveukupnouKN, n.status, n.statusuKN, p.aktivan " & _
                       "FROM djelatnicinaprojektu n JOIN projektiosnovna p ON p.ID = n.idprojekta JOIN djelatnici d ON d.ID = n.iddjelatnika"
            End Get
        End Property

        Public Overridable Function stanjeirasporeddjelatnika(ByVal dataTable As logbookDataSet.queryprojektiDataTable) As Integer
            Return Me.FillBy(dataTable, Me.SelectSql & " ORDER BY p.[broj projekta], d.Imeiprezime")
        End Function
    End Class

    '''<summary>Saves the changed rows of every table whose adapter is set, parents before children.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Only the order of the first two passes changes; deletions always run last.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate() As Boolean
        ''' <summary>
        ''' An adapter left Nothing skips its table in UpdateAll, so that table's changes stay
        ''' pending.
        ''' </summary>
        Public Property djelatniciTableAdapter() As djelatniciTableAdapter
        Public Property investitoriTableAdapter() As investitoriTableAdapter
        Public Property limitiprojektaTableAdapter() As limitiprojektaTableAdapter
        Public Property projektiosnovnaTableAdapter() As projektiosnovnaTableAdapter
        Public Property djelatnicinaprojektuTableAdapter() As djelatnicinaprojektuTableAdapter
        Public Property redovnisatiTableAdapter() As redovnisatiTableAdapter
        Public Property prekovremenisatiTableAdapter() As prekovremenisatiTableAdapter
        Public Property obavijestiTableAdapter() As obavijestiTableAdapter
        Public Property obavijestinacekanjuTableAdapter() As obavijestinacekanjuTableAdapter
        Public Property sati2TableAdapter() As sati2TableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As logbookDataSet) As Integer
            If dataSet Is Nothing Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With no pending change anywhere, no connection is opened and 0 is returned.
            If Not dataSet.HasChanges() Then Return 0
            ' Adapters and tables pair by index, parents such as djelatnici, investitori and
            ' projektiosnovna before djelatnicinaprojektu and redovnisati that refer to them; a
            ' new table needs the same position in both arrays.
            Dim adapters() As TableAdapterBase = {Me.djelatniciTableAdapter, Me.investitoriTableAdapter, Me.limitiprojektaTableAdapter, _
                Me.projektiosnovnaTableAdapter, Me.djelatnicinaprojektuTableAdapter, Me.redovnisatiTableAdapter, _
                Me.prekovremenisatiTableAdapter, Me.obavijestiTableAdapter, Me.obavijestinacekanjuTableAdapter, Me.sati2TableAdapter}
            Dim tables() As DataTable = {dataSet.djelatnici, dataSet.investitori, dataSet.limitiprojekta, dataSet.projektiosnovna, _
                dataSet.djelatnicinaprojektu, dataSet.redovnisati, dataSet.prekovremenisati, dataSet.obavijesti, _
                dataSet.obavijestinacekanju, dataSet.sati2}
            Dim states() As DataViewRowState = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent}
            ' By default every table's inserts run first, then every table's modifications;
            ' inserted rows are accepted in their pass, so the next pass does not write them
            ' again.
            If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then Array.Reverse(states)
            Dim count As Integer = 0
            For Each state As DataViewRowState In states
                For i As Integer = 0 To adapters.Length - 1
                    ' Each Update call has its own connection and transaction, so tables saved
                    ' before a failing call stay saved.
                    If adapters(i) IsNot Nothing Then count += adapters(i).Update(tables(i).Select(Nothing, Nothing, state))
                Next
            Next
            ' Deletions run in reverse order, child tables before parents, so no parent row is
            ' removed while rows still refer to it.
            For i As Integer = adapters.Length - 1 To 0 Step -1
                If adapters(i) IsNot Nothing Then count += adapters(i).Update(tables(i).Select(Nothing, Nothing, DataViewRowState.Deleted))
            Next
            Return count
        End Function
    End Class
End Namespace
