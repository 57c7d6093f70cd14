Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class djelatnicinaprojektuRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpredvidjenbrojsatiNull()
            Me(Me.tabledjelatnicinaprojektu.predvidjenbrojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispred_vidjenouKNNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.pred_vidjenouKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpred_vidjenouKNNull()
            Me(Me.tabledjelatnicinaprojektu.pred_vidjenouKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoredovnihsatiNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjenoredovnihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoredovnihsatiNull()
            Me(Me.tabledjelatnicinaprojektu.odradjenoredovnihsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoprekovrsatiNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjenoprekovrsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoprekovrsatiNull()
            Me(Me.tabledjelatnicinaprojektu.odradjenoprekovrsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjeniredovnisatiuKNNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjeniredovnisatiuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjeniredovnisatiuKNNull()
            Me(Me.tabledjelatnicinaprojektu.odradjeniredovnisatiuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjeniprekovrsatiuKNNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjeniprekovrsatiuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjeniprekovrsatiuKNNull()
            Me(Me.tabledjelatnicinaprojektu.odradjeniprekovrsatiuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenisveukupnouKNNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjenisveukupnouKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenisveukupnouKNNull()
            Me(Me.tabledjelatnicinaprojektu.odradjenisveukupnouKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tabledjelatnicinaprojektu.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusuKNNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.statusuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusuKNNull()
            Me(Me.tabledjelatnicinaprojektu.statusuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoukupnosatiNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.odradjenoukupnosatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoukupnosatiNull()
            Me(Me.tabledjelatnicinaprojektu.odradjenoukupnosatiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class investitoriRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvestitori As investitoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvestitori = CType(Me.Table,investitoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableinvestitori.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableinvestitori.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kontaktosoba() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.KontaktosobaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kontaktosoba' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.KontaktosobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresa' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.AdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestitori.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'investitori' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestitori.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableinvestitori.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKontaktosobaNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.KontaktosobaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKontaktosobaNull()
            Me(Me.tableinvestitori.KontaktosobaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresaNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.AdresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresaNull()
            Me(Me.tableinvestitori.AdresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableinvestitori.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableinvestitori.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableinvestitori.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableinvestitori.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableinvestitori.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class limitiprojektaRow
        Inherits Global.System.Data.DataRow
        
        Private tablelimitiprojekta As limitiprojektaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelimitiprojekta = CType(Me.Table,limitiprojektaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablelimitiprojekta.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablelimitiprojekta.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property limit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelimitiprojekta.limitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'limit' in table 'limitiprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelimitiprojekta.limitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslimitNull() As Boolean
            Return Me.IsNull(Me.tablelimitiprojekta.limitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlimitNull()
            Me(Me.tablelimitiprojekta.limitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class prekovremenisatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableprekovremenisati As prekovremenisatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprekovremenisati = CType(Me.Table,prekovremenisatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableprekovremenisati.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableprekovremenisati.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property djelatnik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprekovremenisati.djelatnikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'djelatnik' in table 'prekovremenisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprekovremenisati.djelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprekovremenisati.brojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojsati' in table 'prekovremenisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprekovremenisati.brojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableprekovremenisati.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'prekovremenisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprekovremenisati.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprekovremenisati.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'prekovremenisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprekovremenisati.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprekovremenisati.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'prekovremenisati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprekovremenisati.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdjelatnikNull() As Boolean
            Return Me.IsNull(Me.tableprekovremenisati.djelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdjelatnikNull()
            Me(Me.tableprekovremenisati.djelatnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tableprekovremenisati.brojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojsatiNull()
            Me(Me.tableprekovremenisati.brojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tableprekovremenisati.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tableprekovremenisati.opisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tableprekovremenisati.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tableprekovremenisati.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tableprekovremenisati.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tableprekovremenisati.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class projektiosnovnaRow
        Inherits Global.System.Data.DataRow
        
        Private tableprojektiosnovna As projektiosnovnaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprojektiosnovna = CType(Me.Table,projektiosnovnaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableprojektiosnovna.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableprojektiosnovna.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Investitor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.InvestitorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Investitor' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.InvestitorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.nazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'naziv' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.nazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datumpocetka() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.datumpocetkaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datumpocetka' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.datumpocetkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property planiranikraj() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.planiranikrajColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'planiranikraj' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.planiranikrajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stvarnikraj() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.stvarnikrajColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stvarnikraj' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.stvarnikrajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property predvbrojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.predvbrojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'predvbrojsati' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.predvbrojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property limitisplativosti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.limitisplativostiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'limitisplativosti' in table 'projektiosnovna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.limitisplativostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ukupnoodradjenihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.ukupnoodradjenihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukupnoodradjenihsati' in table 'projektiosnovna' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.ukupnoodradjenihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ukupnoredvonihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.ukupnoredvonihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukupnoredvonihsati' in table 'projektiosnovna' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.ukupnoredvonihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ukupnoprekovremenihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.ukupnoprekovremenihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukupnoprekovremenihsati' in table 'projektiosnovna' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.ukupnoprekovremenihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vrijednostredovnihsatiukn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.vrijednostredovnihsatiuknColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrijednostredovnihsatiukn' in table 'projektiosnovna' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.vrijednostredovnihsatiuknColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vrijednostprekovremenihukn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprojektiosnovna.vrijednostprekovremenihuknColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrijednostprekovremenihukn' in table 'projektiosnovna' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprojektiosnovna.vrijednostprekovremenihuknColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
