Option Strict Off
Option Explicit On

Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class projektiosnovnaDataTable
        Inherits Global.System.Data.TypedTableBase(Of projektiosnovnaRow)
        
        Public Event projektiosnovnaRowDeleted As projektiosnovnaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddprojektiosnovnaRow(ByVal row As projektiosnovnaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddprojektiosnovnaRow(ByVal Investitor As Integer, ByVal naziv As String, ByVal datumpocetka As Date, ByVal planiranikraj As Date, ByVal stvarnikraj As Date, ByVal predvbrojsati As Integer, ByVal limitisplativosti As Integer, ByVal ukupnoodradjenihsati As Integer, ByVal ukupnoredvonihsati As Integer, ByVal ukupnoprekovremenihsati As Integer, ByVal vrijednostredovnihsatiukn As Integer, ByVal vrijednostprekovremenihukn As Integer, ByVal ukupnovrijednostukn As Integer, ByVal Voditeljprojekta As Integer, ByVal aktivan As Boolean, ByVal broj_projekta As String) As projektiosnovnaRow
            Dim rowprojektiosnovnaRow As projektiosnovnaRow = CType(Me.NewRow,projektiosnovnaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Investitor, naziv, datumpocetka, planiranikraj, stvarnikraj, predvbrojsati, limitisplativosti, ukupnoodradjenihsati, ukupnoredvonihsati, ukupnoprekovremenihsati, vrijednostredovnihsatiukn, vrijednostprekovremenihukn, ukupnovrijednostukn, Voditeljprojekta, aktivan, broj_projekta}
            rowprojektiosnovnaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowprojektiosnovnaRow)
            Return rowprojektiosnovnaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As projektiosnovnaRow
            Return CType(Me.Rows.Find(New Object() {ID}),projektiosnovnaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As projektiosnovnaDataTable = CType(MyBase.Clone,projektiosnovnaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New projektiosnovnaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnInvestitor = Me.Columns("Investitor")
            Me.columnnaziv = Me.Columns("naziv")
            Me.columndatumpocetka = Me.Columns("datumpocetka")
            Me.columnplaniranikraj = Me.Columns("planiranikraj")
            Me.columnstvarnikraj = Me.Columns("stvarnikraj")
            Me.columnpredvbrojsati = Me.Columns("predvbrojsati")
            Me.columnlimitisplativosti = Me.Columns("limitisplativosti")
            Me.columnukupnoodradjenihsati = Me.Columns("ukupnoodradjenihsati")
            Me.columnukupnoredvonihsati = Me.Columns("ukupnoredvonihsati")
            Me.columnukupnoprekovremenihsati = Me.Columns("ukupnoprekovremenihsati")
            Me.columnvrijednostredovnihsatiukn = Me.Columns("vrijednostredovnihsatiukn")
            Me.columnvrijednostprekovremenihukn = Me.Columns("vrijednostprekovremenihukn")
            Me.columnukupnovrijednostukn = Me.Columns("ukupnovrijednostukn")
            Me.columnVoditeljprojekta = Me.Columns("Voditeljprojekta")
            Me.columnaktivan = Me.Columns("aktivan")
            Me.columnbroj_projekta = Me.Columns("broj projekta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnID)
            Me.columnInvestitor = New Global.System.Data.DataColumn("Investitor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInvestitor)
            Me.columnnaziv = New Global.System.Data.DataColumn("naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnnaziv)
            Me.columndatumpocetka = New Global.System.Data.DataColumn("datumpocetka", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndatumpocetka)
            Me.columnplaniranikraj = New Global.System.Data.DataColumn("planiranikraj", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnplaniranikraj)
            Me.columnstvarnikraj = New Global.System.Data.DataColumn("stvarnikraj", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstvarnikraj)
            Me.columnpredvbrojsati = New Global.System.Data.DataColumn("predvbrojsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpredvbrojsati)
            Me.columnlimitisplativosti = New Global.System.Data.DataColumn("limitisplativosti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlimitisplativosti)
            Me.columnukupnoodradjenihsati = New Global.System.Data.DataColumn("ukupnoodradjenihsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnukupnoodradjenihsati)
            Me.columnukupnoredvonihsati = New Global.System.Data.DataColumn("ukupnoredvonihsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnukupnoredvonihsati)
            Me.columnukupnoprekovremenihsati = New Global.System.Data.DataColumn("ukupnoprekovremenihsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnukupnoprekovremenihsati)
            Me.columnvrijednostredovnihsatiukn = New Global.System.Data.DataColumn("vrijednostredovnihsatiukn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvrijednostredovnihsatiukn)
            Me.columnvrijednostprekovremenihukn = New Global.System.Data.DataColumn("vrijednostprekovremenihukn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvrijednostprekovremenihukn)
            Me.columnukupnovrijednostukn = New Global.System.Data.DataColumn("ukupnovrijednostukn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnukupnovrijednostukn)
            Me.columnVoditeljprojekta = New Global.System.Data.DataColumn("Voditeljprojekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVoditeljprojekta)
            Me.columnaktivan = New Global.System.Data.DataColumn("aktivan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaktivan)
            Me.columnbroj_projekta = New Global.System.Data.DataColumn("broj projekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbroj_projekta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnInvestitor.DefaultValue = CType(1,Integer)
            Me.columnnaziv.MaxLength = 536870910
            Me.columnpredvbrojsati.DefaultValue = CType(0,Integer)
            Me.columnlimitisplativosti.DefaultValue = CType(1,Integer)
            Me.columnukupnoodradjenihsati.DefaultValue = CType(0,Integer)
            Me.columnukupnoredvonihsati.DefaultValue = CType(0,Integer)
            Me.columnukupnoprekovremenihsati.DefaultValue = CType(0,Integer)
            Me.columnvrijednostredovnihsatiukn.DefaultValue = CType(0,Integer)
            Me.columnvrijednostprekovremenihukn.DefaultValue = CType(0,Integer)
            Me.columnukupnovrijednostukn.DefaultValue = CType(0,Integer)
            Me.columnVoditeljprojekta.DefaultValue = CType(1,Integer)
            Me.columnbroj_projekta.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewprojektiosnovnaRow() As projektiosnovnaRow
            Return CType(Me.NewRow,projektiosnovnaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New projektiosnovnaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(projektiosnovnaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent projektiosnovnaRowChanged(Me, New projektiosnovnaRowChangeEvent(CType(e.Row,projektiosnovnaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent projektiosnovnaRowChanging(Me, New projektiosnovnaRowChangeEvent(CType(e.Row,projektiosnovnaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent projektiosnovnaRowDeleted(Me, New projektiosnovnaRowChangeEvent(CType(e.Row,projektiosnovnaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent projektiosnovnaRowDeleting(Me, New projektiosnovnaRowChangeEvent(CType(e.Row,projektiosnovnaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveprojektiosnovnaRow(ByVal row As projektiosnovnaRow)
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
            attribute2.FixedValue = "projektiosnovnaDataTable"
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
        
        Private Sub projektiosnovnaDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.IDColumn.ColumnName) Then
            End If

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class redovnisatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of redovnisatiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columndjelatnik As Global.System.Data.DataColumn
        
        Private columnbrojsati As Global.System.Data.DataColumn
        
        Private columnopis As Global.System.Data.DataColumn
        
        Private columndatum As Global.System.Data.DataColumn
        
        Private columnidprojekta As Global.System.Data.DataColumn
        
        Private columnbrojprekovremenihsati As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "redovnisati"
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
        Public ReadOnly Property djelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndjelatnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property brojsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrojsati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property brojprekovremenihsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrojprekovremenihsati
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As redovnisatiRow
            Get
                Return CType(Me.Rows(index),redovnisatiRow)
            End Get
        End Property
        
        Public Event redovnisatiRowChanging As redovnisatiRowChangeEventHandler
        
        Public Event redovnisatiRowChanged As redovnisatiRowChangeEventHandler
        
        Public Event redovnisatiRowDeleting As redovnisatiRowChangeEventHandler
        
        Public Event redovnisatiRowDeleted As redovnisatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddredovnisatiRow(ByVal row As redovnisatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddredovnisatiRow(ByVal djelatnik As Integer, ByVal brojsati As Integer, ByVal opis As String, ByVal datum As Date, ByVal parentprojektiosnovnaRowByprojektiosnovna_redovnisati As projektiosnovnaRow, ByVal brojprekovremenihsati As Integer) As redovnisatiRow
            Dim rowredovnisatiRow As redovnisatiRow = CType(Me.NewRow,redovnisatiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, djelatnik, brojsati, opis, datum, Nothing, brojprekovremenihsati}
            If (Not (parentprojektiosnovnaRowByprojektiosnovna_redovnisati) Is Nothing) Then
                columnValuesArray(5) = parentprojektiosnovnaRowByprojektiosnovna_redovnisati(0)
            End If
            rowredovnisatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowredovnisatiRow)
            Return rowredovnisatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As redovnisatiRow
            Return CType(Me.Rows.Find(New Object() {ID}),redovnisatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As redovnisatiDataTable = CType(MyBase.Clone,redovnisatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New redovnisatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columndjelatnik = MyBase.Columns("djelatnik")
            Me.columnbrojsati = MyBase.Columns("brojsati")
            Me.columnopis = MyBase.Columns("opis")
            Me.columndatum = MyBase.Columns("datum")
            Me.columnidprojekta = MyBase.Columns("idprojekta")
            Me.columnbrojprekovremenihsati = MyBase.Columns("brojprekovremenihsati")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columndjelatnik = New Global.System.Data.DataColumn("djelatnik", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndjelatnik)
            Me.columnbrojsati = New Global.System.Data.DataColumn("brojsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrojsati)
            Me.columnopis = New Global.System.Data.DataColumn("opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopis)
            Me.columndatum = New Global.System.Data.DataColumn("datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum)
            Me.columnidprojekta = New Global.System.Data.DataColumn("idprojekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidprojekta)
            Me.columnbrojprekovremenihsati = New Global.System.Data.DataColumn("brojprekovremenihsati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrojprekovremenihsati)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnbrojsati.DefaultValue = CType(0,Integer)
            Me.columnopis.MaxLength = 536870910
            Me.columnbrojprekovremenihsati.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewredovnisatiRow() As redovnisatiRow
            Return CType(Me.NewRow,redovnisatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New redovnisatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(redovnisatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent redovnisatiRowChanged(Me, New redovnisatiRowChangeEvent(CType(e.Row,redovnisatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent redovnisatiRowChanging(Me, New redovnisatiRowChangeEvent(CType(e.Row,redovnisatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent redovnisatiRowDeleted(Me, New redovnisatiRowChangeEvent(CType(e.Row,redovnisatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent redovnisatiRowDeleting(Me, New redovnisatiRowChangeEvent(CType(e.Row,redovnisatiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveredovnisatiRow(ByVal row As redovnisatiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
