Option Strict Off
Option Explicit On

Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class djelatniciDataTable
        Inherits Global.System.Data.TypedTableBase(Of djelatniciRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LozinkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLozinka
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As djelatniciRow
            Get
                Return CType(Me.Rows(index),djelatniciRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddjelatniciRow(ByVal row As djelatniciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddjelatniciRow(ByVal Imeiprezime As String, ByVal Kategorija As Integer, ByVal Email As String, ByVal Lozinka As String) As djelatniciRow
            Dim rowdjelatniciRow As djelatniciRow = CType(Me.NewRow,djelatniciRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Imeiprezime, Kategorija, Email, Lozinka}
            rowdjelatniciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdjelatniciRow)
            Return rowdjelatniciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As djelatniciRow
            Return CType(Me.Rows.Find(New Object() {ID}),djelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As djelatniciDataTable = CType(MyBase.Clone,djelatniciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New djelatniciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnImeiprezime = MyBase.Columns("Imeiprezime")
            Me.columnKategorija = MyBase.Columns("Kategorija")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnLozinka = MyBase.Columns("Lozinka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnImeiprezime = New Global.System.Data.DataColumn("Imeiprezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImeiprezime)
            Me.columnKategorija = New Global.System.Data.DataColumn("Kategorija", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorija)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnLozinka = New Global.System.Data.DataColumn("Lozinka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLozinka)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnImeiprezime.MaxLength = 255
            Me.columnEmail.MaxLength = 255
            Me.columnLozinka.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdjelatniciRow() As djelatniciRow
            Return CType(Me.NewRow,djelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New djelatniciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(djelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent djelatniciRowChanged(Me, New djelatniciRowChangeEvent(CType(e.Row,djelatniciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent djelatniciRowChanging(Me, New djelatniciRowChangeEvent(CType(e.Row,djelatniciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent djelatniciRowDeleted(Me, New djelatniciRowChangeEvent(CType(e.Row,djelatniciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent djelatniciRowDeleting(Me, New djelatniciRowChangeEvent(CType(e.Row,djelatniciRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedjelatniciRow(ByVal row As djelatniciRow)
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
            attribute2.FixedValue = "djelatniciDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class djelatnicinaprojektuDataTable
        Inherits Global.System.Data.TypedTableBase(Of djelatnicinaprojektuRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnidprojekta As Global.System.Data.DataColumn
        
        Private columniddjelatnika As Global.System.Data.DataColumn
        
        Private columnvrijednostsatarada As Global.System.Data.DataColumn
        
        Private columnpredvidjenbrojsati As Global.System.Data.DataColumn
        
        Private columnpred_vidjenouKN As Global.System.Data.DataColumn
        
        Private columnodradjenoredovnihsati As Global.System.Data.DataColumn
        
        Private columnodradjenoprekovrsati As Global.System.Data.DataColumn
        
        Private columnodradjeniredovnisatiuKN As Global.System.Data.DataColumn
        
        Private columnodradjeniprekovrsatiuKN As Global.System.Data.DataColumn
        
        Private columnodradjenisveukupnouKN As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columnstatusuKN As Global.System.Data.DataColumn
        
        Private columnodradjenoukupnosati As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "djelatnicinaprojektu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iddjelatnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniddjelatnika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vrijednostsataradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvrijednostsatarada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property predvidjenbrojsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpredvidjenbrojsati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pred_vidjenouKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpred_vidjenouKN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjenoredovnihsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoredovnihsati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjenoprekovrsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoprekovrsati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjeniredovnisatiuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjeniredovnisatiuKN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjeniprekovrsatiuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjeniprekovrsatiuKN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjenisveukupnouKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenisveukupnouKN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusuKN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property odradjenoukupnosatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoukupnosati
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As djelatnicinaprojektuRow
            Get
                Return CType(Me.Rows(index),djelatnicinaprojektuRow)
            End Get
        End Property
        
        Public Event djelatnicinaprojektuRowChanging As djelatnicinaprojektuRowChangeEventHandler
        
        Public Event djelatnicinaprojektuRowChanged As djelatnicinaprojektuRowChangeEventHandler
        
        Public Event djelatnicinaprojektuRowDeleting As djelatnicinaprojektuRowChangeEventHandler
        
        Public Event djelatnicinaprojektuRowDeleted As djelatnicinaprojektuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddjelatnicinaprojektuRow(ByVal row As djelatnicinaprojektuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddjelatnicinaprojektuRow(ByVal parentprojektiosnovnaRowByprojektiosnovna_djelatnicinaprojektu As projektiosnovnaRow, ByVal iddjelatnika As Integer, ByVal vrijednostsatarada As Integer, ByVal predvidjenbrojsati As Integer, ByVal pred_vidjenouKN As Integer, ByVal odradjenoredovnihsati As Integer, ByVal odradjenoprekovrsati As Integer, ByVal odradjeniredovnisatiuKN As Integer, ByVal odradjeniprekovrsatiuKN As Integer, ByVal odradjenisveukupnouKN As Integer, ByVal status As String, ByVal statusuKN As Integer, ByVal odradjenoukupnosati As Integer) As djelatnicinaprojektuRow
            Dim rowdjelatnicinaprojektuRow As djelatnicinaprojektuRow = CType(Me.NewRow,djelatnicinaprojektuRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, iddjelatnika, vrijednostsatarada, predvidjenbrojsati, pred_vidjenouKN, odradjenoredovnihsati, odradjenoprekovrsati, odradjeniredovnisatiuKN, odradjeniprekovrsatiuKN, odradjenisveukupnouKN, status, statusuKN, odradjenoukupnosati}
            If (Not (parentprojektiosnovnaRowByprojektiosnovna_djelatnicinaprojektu) Is Nothing) Then
                columnValuesArray(1) = parentprojektiosnovnaRowByprojektiosnovna_djelatnicinaprojektu(0)
            End If
            rowdjelatnicinaprojektuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdjelatnicinaprojektuRow)
            Return rowdjelatnicinaprojektuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As djelatnicinaprojektuRow
            Return CType(Me.Rows.Find(New Object() {ID}),djelatnicinaprojektuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As djelatnicinaprojektuDataTable = CType(MyBase.Clone,djelatnicinaprojektuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New djelatnicinaprojektuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnidprojekta = MyBase.Columns("idprojekta")
            Me.columniddjelatnika = MyBase.Columns("iddjelatnika")
            Me.columnvrijednostsatarada = MyBase.Columns("vrijednostsatarada")
            Me.columnpredvidjenbrojsati = MyBase.Columns("predvidjenbrojsati")
            Me.columnpred_vidjenouKN = MyBase.Columns("pred vidjenouKN")
            Me.columnodradjenoredovnihsati = MyBase.Columns("odradjenoredovnihsati")
            Me.columnodradjenoprekovrsati = MyBase.Columns("odradjenoprekovrsati")
            Me.columnodradjeniredovnisatiuKN = MyBase.Columns("odradjeniredovnisatiuKN")
            Me.columnodradjeniprekovrsatiuKN = MyBase.Columns("odradjeniprekovrsatiuKN")
            Me.columnodradjenisveukupnouKN = MyBase.Columns("odradjenisveukupnouKN")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnstatusuKN = MyBase.Columns("statusuKN")
            Me.columnodradjenoukupnosati = MyBase.Columns("odradjenoukupnosati")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnidprojekta = New Global.System.Data.DataColumn("idprojekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidprojekta)
            Me.columniddjelatnika = New Global.System.Data.DataColumn("iddjelatnika", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddjelatnika)
            Me.columnvrijednostsatarada = New Global.System.Data.DataColumn("vrijednostsatarada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvrijednostsatarada)
            Me.columnpredvidjenbrojsati = New Global.System.Data.DataColumn("predvidjenbrojsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpredvidjenbrojsati)
            Me.columnpred_vidjenouKN = New Global.System.Data.DataColumn("pred vidjenouKN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpred_vidjenouKN)
            Me.columnodradjenoredovnihsati = New Global.System.Data.DataColumn("odradjenoredovnihsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjenoredovnihsati)
            Me.columnodradjenoprekovrsati = New Global.System.Data.DataColumn("odradjenoprekovrsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjenoprekovrsati)
            Me.columnodradjeniredovnisatiuKN = New Global.System.Data.DataColumn("odradjeniredovnisatiuKN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjeniredovnisatiuKN)
            Me.columnodradjeniprekovrsatiuKN = New Global.System.Data.DataColumn("odradjeniprekovrsatiuKN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjeniprekovrsatiuKN)
            Me.columnodradjenisveukupnouKN = New Global.System.Data.DataColumn("odradjenisveukupnouKN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjenisveukupnouKN)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnstatusuKN = New Global.System.Data.DataColumn("statusuKN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusuKN)
            Me.columnodradjenoukupnosati = New Global.System.Data.DataColumn("odradjenoukupnosati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjenoukupnosati)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnvrijednostsatarada.DefaultValue = CType(0,Integer)
            Me.columnpredvidjenbrojsati.DefaultValue = CType(0,Integer)
            Me.columnpred_vidjenouKN.DefaultValue = CType(0,Integer)
            Me.columnodradjenoredovnihsati.DefaultValue = CType(0,Integer)
            Me.columnodradjenoprekovrsati.DefaultValue = CType(0,Integer)
            Me.columnodradjeniredovnisatiuKN.DefaultValue = CType(0,Integer)
            Me.columnodradjeniprekovrsatiuKN.DefaultValue = CType(0,Integer)
            Me.columnodradjenisveukupnouKN.DefaultValue = CType(0,Integer)
            Me.columnstatus.MaxLength = 255
            Me.columnstatusuKN.DefaultValue = CType(0,Integer)
            Me.columnodradjenoukupnosati.DefaultValue = CType(1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdjelatnicinaprojektuRow() As djelatnicinaprojektuRow
            Return CType(Me.NewRow,djelatnicinaprojektuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New djelatnicinaprojektuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(djelatnicinaprojektuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent djelatnicinaprojektuRowChanged(Me, New djelatnicinaprojektuRowChangeEvent(CType(e.Row,djelatnicinaprojektuRow), e.Action))
        End Sub
        
    End Class
    
End Class
