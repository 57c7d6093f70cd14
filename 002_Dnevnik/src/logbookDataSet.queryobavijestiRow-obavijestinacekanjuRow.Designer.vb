Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class queryobavijestiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poslano() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryobavijesti.poslanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poslano' in table 'queryobavijesti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryobavijesti.poslanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablequeryobavijesti.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbroj_projektaNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.broj_projektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbroj_projektaNull()
            Me(Me.tablequeryobavijesti.broj_projektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablequeryobavijesti.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tablequeryobavijesti.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstekstporukeNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.tekstporukeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettekstporukeNull()
            Me(Me.tablequeryobavijesti.tekstporukeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposlanoNull() As Boolean
            Return Me.IsNull(Me.tablequeryobavijesti.poslanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposlanoNull()
            Me(Me.tablequeryobavijesti.poslanoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class queryprojektiRow
        Inherits Global.System.Data.DataRow
        
        Private tablequeryprojekti As queryprojektiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequeryprojekti = CType(Me.Table,queryprojektiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property broj_projekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.broj_projektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'broj projekta' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.broj_projektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vrijednostsatarada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.vrijednostsataradaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrijednostsatarada' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.vrijednostsataradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property predvidjenbrojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.predvidjenbrojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'predvidjenbrojsati' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.predvidjenbrojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pred_vidjenouKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.pred_vidjenouKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pred vidjenouKN' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.pred_vidjenouKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoredovnihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjenoredovnihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoredovnihsati' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjenoredovnihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoprekovrsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjenoprekovrsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoprekovrsati' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjenoprekovrsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoukupnosati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjenoukupnosatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoukupnosati' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjenoukupnosatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjeniredovnisatiuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjeniredovnisatiuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjeniredovnisatiuKN' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjeniredovnisatiuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjeniprekovrsatiuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjeniprekovrsatiuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjeniprekovrsatiuKN' in table 'queryprojekti' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjeniprekovrsatiuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenisveukupnouKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.odradjenisveukupnouKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenisveukupnouKN' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.odradjenisveukupnouKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statusuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.statusuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statusuKN' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.statusuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aktivan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequeryprojekti.aktivanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktivan' in table 'queryprojekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryprojekti.aktivanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablequeryprojekti.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbroj_projektaNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.broj_projektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbroj_projektaNull()
            Me(Me.tablequeryprojekti.broj_projektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablequeryprojekti.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvrijednostsataradaNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.vrijednostsataradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvrijednostsataradaNull()
            Me(Me.tablequeryprojekti.vrijednostsataradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspredvidjenbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.predvidjenbrojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpredvidjenbrojsatiNull()
            Me(Me.tablequeryprojekti.predvidjenbrojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispred_vidjenouKNNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.pred_vidjenouKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpred_vidjenouKNNull()
            Me(Me.tablequeryprojekti.pred_vidjenouKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoredovnihsatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjenoredovnihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoredovnihsatiNull()
            Me(Me.tablequeryprojekti.odradjenoredovnihsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoprekovrsatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjenoprekovrsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoprekovrsatiNull()
            Me(Me.tablequeryprojekti.odradjenoprekovrsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenoukupnosatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjenoukupnosatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenoukupnosatiNull()
            Me(Me.tablequeryprojekti.odradjenoukupnosatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjeniredovnisatiuKNNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjeniredovnisatiuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjeniredovnisatiuKNNull()
            Me(Me.tablequeryprojekti.odradjeniredovnisatiuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjeniprekovrsatiuKNNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjeniprekovrsatiuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjeniprekovrsatiuKNNull()
            Me(Me.tablequeryprojekti.odradjeniprekovrsatiuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodradjenisveukupnouKNNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.odradjenisveukupnouKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodradjenisveukupnouKNNull()
            Me(Me.tablequeryprojekti.odradjenisveukupnouKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablequeryprojekti.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusuKNNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.statusuKNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusuKNNull()
            Me(Me.tablequeryprojekti.statusuKNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaktivanNull() As Boolean
            Return Me.IsNull(Me.tablequeryprojekti.aktivanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaktivanNull()
            Me(Me.tablequeryprojekti.aktivanColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class queryreportRow
        Inherits Global.System.Data.DataRow
        
        Private tablequeryreport As queryreportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequeryreport = CType(Me.Table,queryreportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property broj_projekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.broj_projektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'broj projekta' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.broj_projektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.brojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojsati' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.brojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aktivan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.aktivanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktivan' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.aktivanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojprekovremenihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablequeryreport.brojprekovremenihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojprekovremenihsati' in table 'queryreport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequeryreport.brojprekovremenihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablequeryreport.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbroj_projektaNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.broj_projektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbroj_projektaNull()
            Me(Me.tablequeryreport.broj_projektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablequeryreport.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tablequeryreport.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.brojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojsatiNull()
            Me(Me.tablequeryreport.brojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tablequeryreport.opisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaktivanNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.aktivanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaktivanNull()
            Me(Me.tablequeryreport.aktivanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojprekovremenihsatiNull() As Boolean
            Return Me.IsNull(Me.tablequeryreport.brojprekovremenihsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojprekovremenihsatiNull()
            Me(Me.tablequeryreport.brojprekovremenihsatiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class obavijestinacekanjuRow
        Inherits Global.System.Data.DataRow
        
        Private tableobavijestinacekanju As obavijestinacekanjuDataTable
        
    End Class
    
End Class
