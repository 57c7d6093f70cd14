Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class projektiosnovnaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ukupnovrijednostukn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.ukupnovrijednostuknColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukupnovrijednostukn' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.ukupnovrijednostuknColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voditeljprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.VoditeljprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Voditeljprojekta' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.VoditeljprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aktivan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.aktivanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktivan' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.aktivanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property broj_projekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.broj_projektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'broj projekta' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.broj_projektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvestitorNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.InvestitorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvestitorNull()
            Me(Me.tableprojektiosnovna.InvestitorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnazivNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.nazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnazivNull()
            Me(Me.tableprojektiosnovna.nazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumpocetkaNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.datumpocetkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumpocetkaNull()
            Me(Me.tableprojektiosnovna.datumpocetkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaniranikrajNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.planiranikrajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaniranikrajNull()
            Me(Me.tableprojektiosnovna.planiranikrajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstvarnikrajNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.stvarnikrajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstvarnikrajNull()
            Me(Me.tableprojektiosnovna.stvarnikrajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspredvbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.predvbrojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpredvbrojsatiNull()
            Me(Me.tableprojektiosnovna.predvbrojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslimitisplativostiNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.limitisplativostiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlimitisplativostiNull()
            Me(Me.tableprojektiosnovna.limitisplativostiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsukupnoodradjenihsatiNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.ukupnoodradjenihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetukupnoodradjenihsatiNull()
            Me(Me.tableprojektiosnovna.ukupnoodradjenihsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsukupnoredvonihsatiNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.ukupnoredvonihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetukupnoredvonihsatiNull()
            Me(Me.tableprojektiosnovna.ukupnoredvonihsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsukupnoprekovremenihsatiNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.ukupnoprekovremenihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetukupnoprekovremenihsatiNull()
            Me(Me.tableprojektiosnovna.ukupnoprekovremenihsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvrijednostredovnihsatiuknNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.vrijednostredovnihsatiuknColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvrijednostredovnihsatiuknNull()
            Me(Me.tableprojektiosnovna.vrijednostredovnihsatiuknColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvrijednostprekovremenihuknNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.vrijednostprekovremenihuknColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvrijednostprekovremenihuknNull()
            Me(Me.tableprojektiosnovna.vrijednostprekovremenihuknColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsukupnovrijednostuknNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.ukupnovrijednostuknColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetukupnovrijednostuknNull()
            Me(Me.tableprojektiosnovna.ukupnovrijednostuknColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoditeljprojektaNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.VoditeljprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoditeljprojektaNull()
            Me(Me.tableprojektiosnovna.VoditeljprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaktivanNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.aktivanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaktivanNull()
            Me(Me.tableprojektiosnovna.aktivanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbroj_projektaNull() As Boolean
            Return Me.IsNull(Me.tableprojektiosnovna.broj_projektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbroj_projektaNull()
            Me(Me.tableprojektiosnovna.broj_projektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdjelatnicinaprojektuRows() As djelatnicinaprojektuRow()
            If (Me.Table.ChildRelations("projektiosnovna_djelatnicinaprojektu") Is Nothing) Then
                Return New djelatnicinaprojektuRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("projektiosnovna_djelatnicinaprojektu")),djelatnicinaprojektuRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetredovnisatiRows() As redovnisatiRow()
            If (Me.Table.ChildRelations("projektiosnovna_redovnisati") Is Nothing) Then
                Return New redovnisatiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("projektiosnovna_redovnisati")),redovnisatiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetobavijestiRows() As obavijestiRow()
            If (Me.Table.ChildRelations("projektiosnovna_obavijesti") Is Nothing) Then
                Return New obavijestiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("projektiosnovna_obavijesti")),obavijestiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetobavijestinacekanjuRows() As obavijestinacekanjuRow()
            If (Me.Table.ChildRelations("projektiosnovna_obavijestinacekanju") Is Nothing) Then
                Return New obavijestinacekanjuRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("projektiosnovna_obavijestinacekanju")),obavijestinacekanjuRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class redovnisatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableredovnisati As redovnisatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableredovnisati = CType(Me.Table,redovnisatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableredovnisati.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableredovnisati.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property djelatnik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.djelatnikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'djelatnik' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.djelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.brojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojsati' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.brojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojprekovremenihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableredovnisati.brojprekovremenihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojprekovremenihsati' in table 'redovnisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableredovnisati.brojprekovremenihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property projektiosnovnaRow() As projektiosnovnaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("projektiosnovna_redovnisati")),projektiosnovnaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("projektiosnovna_redovnisati"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdjelatnikNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.djelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdjelatnikNull()
            Me(Me.tableredovnisati.djelatnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.brojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojsatiNull()
            Me(Me.tableredovnisati.brojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tableredovnisati.opisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tableredovnisati.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tableredovnisati.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojprekovremenihsatiNull() As Boolean
            Return Me.IsNull(Me.tableredovnisati.brojprekovremenihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojprekovremenihsatiNull()
            Me(Me.tableredovnisati.brojprekovremenihsatiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class obavijestiRow
        Inherits Global.System.Data.DataRow
        
        Private tableobavijesti As obavijestiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobavijesti = CType(Me.Table,obavijestiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableobavijesti.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableobavijesti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableobavijesti.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'obavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobavijesti.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property korisnik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableobavijesti.korisnikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'korisnik' in table 'obavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobavijesti.korisnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tekstporuke() As String
            Get
                Try 
                    Return CType(Me(Me.tableobavijesti.tekstporukeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tekstporuke' in table 'obavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobavijesti.tekstporukeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poslano() As String
            Get
                Try 
                    Return CType(Me(Me.tableobavijesti.poslanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poslano' in table 'obavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobavijesti.poslanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableobavijesti.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'obavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobavijesti.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property projektiosnovnaRow() As projektiosnovnaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("projektiosnovna_obavijesti")),projektiosnovnaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("projektiosnovna_obavijesti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tableobavijesti.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tableobavijesti.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskorisnikNull() As Boolean
            Return Me.IsNull(Me.tableobavijesti.korisnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkorisnikNull()
            Me(Me.tableobavijesti.korisnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstekstporukeNull() As Boolean
            Return Me.IsNull(Me.tableobavijesti.tekstporukeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettekstporukeNull()
            Me(Me.tableobavijesti.tekstporukeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposlanoNull() As Boolean
            Return Me.IsNull(Me.tableobavijesti.poslanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposlanoNull()
            Me(Me.tableobavijesti.poslanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tableobavijesti.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tableobavijesti.datumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class queryobavijestiRow
        Inherits Global.System.Data.DataRow
        
        Private tablequeryobavijesti As queryobavijestiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequeryobavijesti = CType(Me.Table,queryobavijestiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property broj_projekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.broj_projektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'broj projekta' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.broj_projektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tekstporuke() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.tekstporukeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tekstporuke' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.tekstporukeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
