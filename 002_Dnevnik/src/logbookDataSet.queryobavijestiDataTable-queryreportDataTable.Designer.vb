Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class queryobavijestiDataTable
        Inherits Global.System.Data.TypedTableBase(Of queryobavijestiRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.queryobavijestiRowDeletedEvent) Is Nothing) Then
                RaiseEvent queryobavijestiRowDeleted(Me, New queryobavijestiRowChangeEvent(CType(e.Row, queryobavijestiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.queryobavijestiRowDeletingEvent) Is Nothing) Then
                RaiseEvent queryobavijestiRowDeleting(Me, New queryobavijestiRowChangeEvent(CType(e.Row, queryobavijestiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovequeryobavijestiRow(ByVal row As queryobavijestiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "queryobavijestiDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class queryprojektiDataTable
        Inherits Global.System.Data.TypedTableBase(Of queryprojektiRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnbroj_projekta As Global.System.Data.DataColumn

        Private columnImeiprezime As Global.System.Data.DataColumn

        Private columnvrijednostsatarada As Global.System.Data.DataColumn

        Private columnpredvidjenbrojsati As Global.System.Data.DataColumn

        Private columnpred_vidjenouKN As Global.System.Data.DataColumn

        Private columnodradjenoredovnihsati As Global.System.Data.DataColumn

        Private columnodradjenoprekovrsati As Global.System.Data.DataColumn

        Private columnodradjenoukupnosati As Global.System.Data.DataColumn

        Private columnodradjeniredovnisatiuKN As Global.System.Data.DataColumn

        Private columnodradjeniprekovrsatiuKN As Global.System.Data.DataColumn

        Private columnodradjenisveukupnouKN As Global.System.Data.DataColumn

        Private columnstatus As Global.System.Data.DataColumn

        Private columnstatusuKN As Global.System.Data.DataColumn

        Private columnaktivan As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "queryprojekti"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property broj_projektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbroj_projekta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImeiprezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImeiprezime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property vrijednostsataradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvrijednostsatarada
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property predvidjenbrojsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpredvidjenbrojsati
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property pred_vidjenouKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpred_vidjenouKN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjenoredovnihsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoredovnihsati
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjenoprekovrsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoprekovrsati
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjenoukupnosatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenoukupnosati
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjeniredovnisatiuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjeniredovnisatiuKN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjeniprekovrsatiuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjeniprekovrsatiuKN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property odradjenisveukupnouKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodradjenisveukupnouKN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property statusuKNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusuKN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property aktivanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaktivan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As queryprojektiRow
            Get
                Return CType(Me.Rows(index), queryprojektiRow)
            End Get
        End Property

        Public Event queryprojektiRowChanging As queryprojektiRowChangeEventHandler

        Public Event queryprojektiRowChanged As queryprojektiRowChangeEventHandler

        Public Event queryprojektiRowDeleting As queryprojektiRowChangeEventHandler

        Public Event queryprojektiRowDeleted As queryprojektiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddqueryprojektiRow(ByVal row As queryprojektiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddqueryprojektiRow(ByVal broj_projekta As String, ByVal Imeiprezime As String, ByVal vrijednostsatarada As Integer, ByVal predvidjenbrojsati As Integer, ByVal pred_vidjenouKN As Integer, ByVal odradjenoredovnihsati As Integer, ByVal odradjenoprekovrsati As Integer, ByVal odradjenoukupnosati As Integer, ByVal odradjeniredovnisatiuKN As Integer, ByVal odradjeniprekovrsatiuKN As Integer, ByVal odradjenisveukupnouKN As Integer, ByVal status As String, ByVal statusuKN As Integer, ByVal aktivan As Boolean) As queryprojektiRow
            Dim rowqueryprojektiRow As queryprojektiRow = CType(Me.NewRow, queryprojektiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, broj_projekta, Imeiprezime, vrijednostsatarada, predvidjenbrojsati, pred_vidjenouKN, odradjenoredovnihsati, odradjenoprekovrsati, odradjenoukupnosati, odradjeniredovnisatiuKN, odradjeniprekovrsatiuKN, odradjenisveukupnouKN, status, statusuKN, aktivan}
            rowqueryprojektiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqueryprojektiRow)
            Return rowqueryprojektiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As queryprojektiDataTable = CType(MyBase.Clone, queryprojektiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New queryprojektiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnbroj_projekta = MyBase.Columns("broj projekta")
            Me.columnImeiprezime = MyBase.Columns("Imeiprezime")
            Me.columnvrijednostsatarada = MyBase.Columns("vrijednostsatarada")
            Me.columnpredvidjenbrojsati = MyBase.Columns("predvidjenbrojsati")
            Me.columnpred_vidjenouKN = MyBase.Columns("pred vidjenouKN")
            Me.columnodradjenoredovnihsati = MyBase.Columns("odradjenoredovnihsati")
            Me.columnodradjenoprekovrsati = MyBase.Columns("odradjenoprekovrsati")
            Me.columnodradjenoukupnosati = MyBase.Columns("odradjenoukupnosati")
            Me.columnodradjeniredovnisatiuKN = MyBase.Columns("odradjeniredovnisatiuKN")
            Me.columnodradjeniprekovrsatiuKN = MyBase.Columns("odradjeniprekovrsatiuKN")
            Me.columnodradjenisveukupnouKN = MyBase.Columns("odradjenisveukupnouKN")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnstatusuKN = MyBase.Columns("statusuKN")
            Me.columnaktivan = MyBase.Columns("aktivan")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnbroj_projekta = New Global.System.Data.DataColumn("broj projekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbroj_projekta)
            Me.columnImeiprezime = New Global.System.Data.DataColumn("Imeiprezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImeiprezime)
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
            Me.columnodradjenoukupnosati = New Global.System.Data.DataColumn("odradjenoukupnosati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodradjenoukupnosati)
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
            Me.columnaktivan = New Global.System.Data.DataColumn("aktivan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktivan)
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnImeiprezime.MaxLength = 255
            Me.columnstatus.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewqueryprojektiRow() As queryprojektiRow
            Return CType(Me.NewRow, queryprojektiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New queryprojektiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(queryprojektiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.queryprojektiRowChangedEvent) Is Nothing) Then
                RaiseEvent queryprojektiRowChanged(Me, New queryprojektiRowChangeEvent(CType(e.Row, queryprojektiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.queryprojektiRowChangingEvent) Is Nothing) Then
                RaiseEvent queryprojektiRowChanging(Me, New queryprojektiRowChangeEvent(CType(e.Row, queryprojektiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.queryprojektiRowDeletedEvent) Is Nothing) Then
                RaiseEvent queryprojektiRowDeleted(Me, New queryprojektiRowChangeEvent(CType(e.Row, queryprojektiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.queryprojektiRowDeletingEvent) Is Nothing) Then
                RaiseEvent queryprojektiRowDeleting(Me, New queryprojektiRowChangeEvent(CType(e.Row, queryprojektiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovequeryprojektiRow(ByVal row As queryprojektiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "queryprojektiDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class queryreportDataTable
        Inherits Global.System.Data.TypedTableBase(Of queryreportRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnbroj_projekta As Global.System.Data.DataColumn

        Private columnImeiprezime As Global.System.Data.DataColumn

        Private columndatum As Global.System.Data.DataColumn

        Private columnbrojsati As Global.System.Data.DataColumn

        Private columnopis As Global.System.Data.DataColumn

        Private columnaktivan As Global.System.Data.DataColumn

        Private columnbrojprekovremenihsati As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "queryreport"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property broj_projektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbroj_projekta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImeiprezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImeiprezime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property datumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property brojsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrojsati
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property opisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopis
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property aktivanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaktivan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property brojprekovremenihsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrojprekovremenihsati
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As queryreportRow
            Get
                Return CType(Me.Rows(index), queryreportRow)
            End Get
        End Property

        Public Event queryreportRowChanging As queryreportRowChangeEventHandler

    End Class

End Class
