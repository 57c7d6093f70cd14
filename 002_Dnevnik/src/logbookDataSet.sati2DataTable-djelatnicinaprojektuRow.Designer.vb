Option Strict Off
Option Explicit On

Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sati2DataTable
        Inherits Global.System.Data.TypedTableBase(Of sati2Row)
        
        Public Event sati2RowChanging As sati2RowChangeEventHandler
        
        Public Event sati2RowChanged As sati2RowChangeEventHandler
        
        Public Event sati2RowDeleting As sati2RowChangeEventHandler
        
        Public Event sati2RowDeleted As sati2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property staColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatump
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatumi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property brojwinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrojwin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sati2Row
            Get
                Return CType(Me.Rows(index),sati2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsati2Row(ByVal row As sati2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsati2Row(ByVal sta As Integer, ByVal datump As Date, ByVal datumi As Date, ByVal brojwin As String) As sati2Row
            Dim rowsati2Row As sati2Row = CType(Me.NewRow,sati2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, sta, datump, datumi, brojwin}
            rowsati2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowsati2Row)
            Return rowsati2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As sati2Row
            Return CType(Me.Rows.Find(New Object() {ID}),sati2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sati2DataTable = CType(MyBase.Clone,sati2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sati2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsta = MyBase.Columns("sta")
            Me.columndatump = MyBase.Columns("datump")
            Me.columndatumi = MyBase.Columns("datumi")
            Me.columnbrojwin = MyBase.Columns("brojwin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsta = New Global.System.Data.DataColumn("sta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsta)
            Me.columndatump = New Global.System.Data.DataColumn("datump", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatump)
            Me.columndatumi = New Global.System.Data.DataColumn("datumi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatumi)
            Me.columnbrojwin = New Global.System.Data.DataColumn("brojwin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrojwin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnbrojwin.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsati2Row() As sati2Row
            Return CType(Me.NewRow,sati2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sati2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sati2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sati2RowChangedEvent) Is Nothing) Then
                RaiseEvent sati2RowChanged(Me, New sati2RowChangeEvent(CType(e.Row,sati2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sati2RowChangingEvent) Is Nothing) Then
                RaiseEvent sati2RowChanging(Me, New sati2RowChangeEvent(CType(e.Row,sati2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sati2RowDeletedEvent) Is Nothing) Then
                RaiseEvent sati2RowDeleted(Me, New sati2RowChangeEvent(CType(e.Row,sati2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sati2RowDeletingEvent) Is Nothing) Then
                RaiseEvent sati2RowDeleting(Me, New sati2RowChangeEvent(CType(e.Row,sati2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesati2Row(ByVal row As sati2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As logbookDataSet = New logbookDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sati2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class djelatniciRow
        Inherits Global.System.Data.DataRow
        
        Private tabledjelatnici As djelatniciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledjelatnici = CType(Me.Table,djelatniciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledjelatnici.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledjelatnici.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnici.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnici.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kategorija() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnici.KategorijaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kategorija' in table 'djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnici.KategorijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnici.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnici.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lozinka() As String
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnici.LozinkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lozinka' in table 'djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnici.LozinkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnici.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tabledjelatnici.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorijaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnici.KategorijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorijaNull()
            Me(Me.tabledjelatnici.KategorijaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnici.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabledjelatnici.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLozinkaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnici.LozinkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLozinkaNull()
            Me(Me.tabledjelatnici.LozinkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class djelatnicinaprojektuRow
        Inherits Global.System.Data.DataRow
        
        Private tabledjelatnicinaprojektu As djelatnicinaprojektuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledjelatnicinaprojektu = CType(Me.Table,djelatnicinaprojektuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledjelatnicinaprojektu.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iddjelatnika() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.iddjelatnikaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iddjelatnika' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.iddjelatnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vrijednostsatarada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.vrijednostsataradaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrijednostsatarada' in table 'djelatnicinaprojektu' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.vrijednostsataradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property predvidjenbrojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.predvidjenbrojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'predvidjenbrojsati' in table 'djelatnicinaprojektu' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.predvidjenbrojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pred_vidjenouKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.pred_vidjenouKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pred vidjenouKN' in table 'djelatnicinaprojektu' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.pred_vidjenouKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoredovnihsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjenoredovnihsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoredovnihsati' in table 'djelatnicinaprojektu' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjenoredovnihsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoprekovrsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjenoprekovrsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoprekovrsati' in table 'djelatnicinaprojektu' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjenoprekovrsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjeniredovnisatiuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjeniredovnisatiuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjeniredovnisatiuKN' in table 'djelatnicinaprojektu' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjeniredovnisatiuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjeniprekovrsatiuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjeniprekovrsatiuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjeniprekovrsatiuKN' in table 'djelatnicinaprojektu' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjeniprekovrsatiuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenisveukupnouKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjenisveukupnouKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenisveukupnouKN' in table 'djelatnicinaprojektu' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjenisveukupnouKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statusuKN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.statusuKNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statusuKN' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.statusuKNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odradjenoukupnosati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.odradjenoukupnosatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odradjenoukupnosati' in table 'djelatnicinaprojektu' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.odradjenoukupnosatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property projektiosnovnaRow() As projektiosnovnaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("projektiosnovna_djelatnicinaprojektu")),projektiosnovnaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("projektiosnovna_djelatnicinaprojektu"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tabledjelatnicinaprojektu.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiddjelatnikaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.iddjelatnikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiddjelatnikaNull()
            Me(Me.tabledjelatnicinaprojektu.iddjelatnikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvrijednostsataradaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.vrijednostsataradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvrijednostsataradaNull()
            Me(Me.tabledjelatnicinaprojektu.vrijednostsataradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspredvidjenbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.predvidjenbrojsatiColumn)
        End Function
        
    End Class
    
End Class
