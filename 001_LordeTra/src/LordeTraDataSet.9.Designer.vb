Option Strict Off
Option Explicit On

Partial Public Class LordeTraDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class WagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of WagesRow)
        
        Private columnRecID As Global.System.Data.DataColumn
        
        Private columnEmpID As Global.System.Data.DataColumn
        
        Private columnCheckNo As Global.System.Data.DataColumn
        
        Private columnPayPeriodEnding As Global.System.Data.DataColumn
        
        Private columnCurYear As Global.System.Data.DataColumn
        
        Private columnTips As Global.System.Data.DataColumn
        
        Private columnGross As Global.System.Data.DataColumn
        
        Private columnFed As Global.System.Data.DataColumn
        
        Private columnStateTax As Global.System.Data.DataColumn
        
        Private columnSS As Global.System.Data.DataColumn
        
        Private columnMedicare As Global.System.Data.DataColumn
        
        Private columnAEIC As Global.System.Data.DataColumn
        
        Private columnCheckDate As Global.System.Data.DataColumn
        
        Private columnHours As Global.System.Data.DataColumn
        
        Private columnOvertimeHours As Global.System.Data.DataColumn
        
        Private columnNet As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnDD1 As Global.System.Data.DataColumn
        
        Private columnDD2 As Global.System.Data.DataColumn
        
        Private columnDD3 As Global.System.Data.DataColumn
        
        Private columnDD4 As Global.System.Data.DataColumn
        
        Private columnPD1 As Global.System.Data.DataColumn
        
        Private columnPD2 As Global.System.Data.DataColumn
        
        Private columnPD3 As Global.System.Data.DataColumn
        
        Private columnPD4 As Global.System.Data.DataColumn
        
        Private columnFedTaxable As Global.System.Data.DataColumn
        
        Private columnStateTaxable As Global.System.Data.DataColumn
        
        Private columnSSMedTaxable As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Wages"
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
        Public ReadOnly Property RecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPeriodEndingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPeriodEnding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGross
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AEICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAEIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvertimeHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvertimeHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSMedTaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMedTaxable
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WagesRow
            Get
                Return CType(Me.Rows(index),WagesRow)
            End Get
        End Property
        
        Public Event WagesRowChanging As WagesRowChangeEventHandler
        
        Public Event WagesRowChanged As WagesRowChangeEventHandler
        
        Public Event WagesRowDeleting As WagesRowChangeEventHandler
        
        Public Event WagesRowDeleted As WagesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWagesRow(ByVal row As WagesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWagesRow( _
                    ByVal EmpID As Integer,  _
                    ByVal CheckNo As String,  _
                    ByVal PayPeriodEnding As Date,  _
                    ByVal CurYear As Short,  _
                    ByVal Tips As Decimal,  _
                    ByVal Gross As Decimal,  _
                    ByVal Fed As Decimal,  _
                    ByVal StateTax As Decimal,  _
                    ByVal SS As Decimal,  _
                    ByVal Medicare As Decimal,  _
                    ByVal AEIC As Decimal,  _
                    ByVal CheckDate As Date,  _
                    ByVal Hours As Single,  _
                    ByVal OvertimeHours As Single,  _
                    ByVal Net As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal DD1 As Decimal,  _
                    ByVal DD2 As Decimal,  _
                    ByVal DD3 As Decimal,  _
                    ByVal DD4 As Decimal,  _
                    ByVal PD1 As Decimal,  _
                    ByVal PD2 As Decimal,  _
                    ByVal PD3 As Decimal,  _
                    ByVal PD4 As Decimal,  _
                    ByVal FedTaxable As Decimal,  _
                    ByVal StateTaxable As Decimal,  _
                    ByVal SSMedTaxable As Decimal) As WagesRow
            Dim rowWagesRow As WagesRow = CType(Me.NewRow,WagesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmpID, CheckNo, PayPeriodEnding, CurYear, Tips, Gross, Fed, StateTax, SS, Medicare, AEIC, CheckDate, Hours, OvertimeHours, Net, Notes, DD1, DD2, DD3, DD4, PD1, PD2, PD3, PD4, FedTaxable, StateTaxable, SSMedTaxable}
            rowWagesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWagesRow)
            Return rowWagesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecID(ByVal RecID As Integer) As WagesRow
            Return CType(Me.Rows.Find(New Object() {RecID}),WagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WagesDataTable = CType(MyBase.Clone,WagesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WagesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecID = MyBase.Columns("RecID")
            Me.columnEmpID = MyBase.Columns("EmpID")
            Me.columnCheckNo = MyBase.Columns("CheckNo")
            Me.columnPayPeriodEnding = MyBase.Columns("PayPeriodEnding")
            Me.columnCurYear = MyBase.Columns("CurYear")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnGross = MyBase.Columns("Gross")
            Me.columnFed = MyBase.Columns("Fed")
            Me.columnStateTax = MyBase.Columns("StateTax")
            Me.columnSS = MyBase.Columns("SS")
            Me.columnMedicare = MyBase.Columns("Medicare")
            Me.columnAEIC = MyBase.Columns("AEIC")
            Me.columnCheckDate = MyBase.Columns("CheckDate")
            Me.columnHours = MyBase.Columns("Hours")
            Me.columnOvertimeHours = MyBase.Columns("OvertimeHours")
            Me.columnNet = MyBase.Columns("Net")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnDD1 = MyBase.Columns("DD1")
            Me.columnDD2 = MyBase.Columns("DD2")
            Me.columnDD3 = MyBase.Columns("DD3")
            Me.columnDD4 = MyBase.Columns("DD4")
            Me.columnPD1 = MyBase.Columns("PD1")
            Me.columnPD2 = MyBase.Columns("PD2")
            Me.columnPD3 = MyBase.Columns("PD3")
            Me.columnPD4 = MyBase.Columns("PD4")
            Me.columnFedTaxable = MyBase.Columns("FedTaxable")
            Me.columnStateTaxable = MyBase.Columns("StateTaxable")
            Me.columnSSMedTaxable = MyBase.Columns("SSMedTaxable")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecID = New Global.System.Data.DataColumn("RecID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecID)
            Me.columnEmpID = New Global.System.Data.DataColumn("EmpID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpID)
            Me.columnCheckNo = New Global.System.Data.DataColumn("CheckNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckNo)
            Me.columnPayPeriodEnding = New Global.System.Data.DataColumn("PayPeriodEnding", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPeriodEnding)
            Me.columnCurYear = New Global.System.Data.DataColumn("CurYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurYear)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnGross = New Global.System.Data.DataColumn("Gross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGross)
            Me.columnFed = New Global.System.Data.DataColumn("Fed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFed)
            Me.columnStateTax = New Global.System.Data.DataColumn("StateTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTax)
            Me.columnSS = New Global.System.Data.DataColumn("SS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS)
            Me.columnMedicare = New Global.System.Data.DataColumn("Medicare", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicare)
            Me.columnAEIC = New Global.System.Data.DataColumn("AEIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAEIC)
            Me.columnCheckDate = New Global.System.Data.DataColumn("CheckDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDate)
            Me.columnHours = New Global.System.Data.DataColumn("Hours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHours)
            Me.columnOvertimeHours = New Global.System.Data.DataColumn("OvertimeHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimeHours)
            Me.columnNet = New Global.System.Data.DataColumn("Net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnDD1 = New Global.System.Data.DataColumn("DD1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDD1)
            Me.columnDD2 = New Global.System.Data.DataColumn("DD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDD2)
            Me.columnDD3 = New Global.System.Data.DataColumn("DD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDD3)
            Me.columnDD4 = New Global.System.Data.DataColumn("DD4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDD4)
            Me.columnPD1 = New Global.System.Data.DataColumn("PD1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD1)
            Me.columnPD2 = New Global.System.Data.DataColumn("PD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD2)
            Me.columnPD3 = New Global.System.Data.DataColumn("PD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD3)
            Me.columnPD4 = New Global.System.Data.DataColumn("PD4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPD4)
            Me.columnFedTaxable = New Global.System.Data.DataColumn("FedTaxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFedTaxable)
            Me.columnStateTaxable = New Global.System.Data.DataColumn("StateTaxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTaxable)
            Me.columnSSMedTaxable = New Global.System.Data.DataColumn("SSMedTaxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMedTaxable)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecID}, true))
            Me.columnRecID.AutoIncrement = true
            Me.columnRecID.AutoIncrementSeed = -1
            Me.columnRecID.AutoIncrementStep = -1
            Me.columnRecID.AllowDBNull = false
            Me.columnRecID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWagesRow() As WagesRow
            Return CType(Me.NewRow,WagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WagesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WagesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WagesRowChangedEvent) Is Nothing) Then
                RaiseEvent WagesRowChanged(Me, New WagesRowChangeEvent(CType(e.Row,WagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WagesRowChangingEvent) Is Nothing) Then
                RaiseEvent WagesRowChanging(Me, New WagesRowChangeEvent(CType(e.Row,WagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WagesRowDeletedEvent) Is Nothing) Then
                RaiseEvent WagesRowDeleted(Me, New WagesRowChangeEvent(CType(e.Row,WagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WagesRowDeletingEvent) Is Nothing) Then
                RaiseEvent WagesRowDeleting(Me, New WagesRowChangeEvent(CType(e.Row,WagesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWagesRow(ByVal row As WagesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LordeTraDataSet = New LordeTraDataSet()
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
            attribute2.FixedValue = "WagesDataTable"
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
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        Private columnSSN As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMI As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFormattedName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnDOB As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnHireDate As Global.System.Data.DataColumn
        
        Private columnTerminationDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnStateExemptions As Global.System.Data.DataColumn
        
        Private columnAllowances As Global.System.Data.DataColumn
        
        Private columnAdditionalAllowances As Global.System.Data.DataColumn
        
        Private columnHeadOfHousehold As Global.System.Data.DataColumn
        
        Private columnFilingStatus As Global.System.Data.DataColumn
        
        Private columnPayPeriod As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnOvertimeRate As Global.System.Data.DataColumn
        
        Private columnAEIC As Global.System.Data.DataColumn
        
        Private columnBothSpousesFilingCert As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnD1Visible As Global.System.Data.DataColumn
        
        Private columnD1Calc As Global.System.Data.DataColumn
        
        Private columnD2Visible As Global.System.Data.DataColumn
        
        Private columnD2Calc As Global.System.Data.DataColumn
        
        Private columnD3Visible As Global.System.Data.DataColumn
        
        Private columnD3Calc As Global.System.Data.DataColumn
        
        Private columnD4Visible As Global.System.Data.DataColumn
        
        Private columnD4Calc As Global.System.Data.DataColumn
        
        Private columnP1Visible As Global.System.Data.DataColumn
        
        Private columnP1Calc As Global.System.Data.DataColumn
        
        Private columnP2Visible As Global.System.Data.DataColumn
        
        Private columnP2Calc As Global.System.Data.DataColumn
        
        Private columnP3Visible As Global.System.Data.DataColumn
        
        Private columnP3Calc As Global.System.Data.DataColumn
        
        Private columnP4Visible As Global.System.Data.DataColumn
        
        Private columnP4Calc As Global.System.Data.DataColumn
        
        Private columnEmpPicture As Global.System.Data.DataColumn
        
        Private columnRecID As Global.System.Data.DataColumn
        
        Private columnDOB1 As Global.System.Data.DataColumn
        
        Private columnHireDate1 As Global.System.Data.DataColumn
        
        Private columnTerminationDate1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employees"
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
        Public ReadOnly Property SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormattedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormattedName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateExemptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateExemptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdditionalAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalAllowances
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeadOfHouseholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadOfHousehold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvertimeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvertimeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AEICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAEIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BothSpousesFilingCertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBothSpousesFilingCert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D1VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D1CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D2VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D2CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D3VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D3CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D4VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D4CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P3CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P4VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P4CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Calc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpPictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HireDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerminationDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminationDate1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeesRow
            Get
                Return CType(Me.Rows(index),EmployeesRow)
            End Get
        End Property
        
        Public Event EmployeesRowChanging As EmployeesRowChangeEventHandler
        
        Public Event EmployeesRowChanged As EmployeesRowChangeEventHandler
        
        Public Event EmployeesRowDeleting As EmployeesRowChangeEventHandler
        
        Public Event EmployeesRowDeleted As EmployeesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployeesRow(ByVal row As EmployeesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployeesRow( _
                    ByVal SSN As String,  _
                    ByVal FirstName As String,  _
                    ByVal MI As String,  _
                    ByVal LastName As String,  _
                    ByVal FormattedName As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal DOB As String,  _
                    ByVal HomePhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal HireDate As String,  _
                    ByVal TerminationDate As String,  _
                    ByVal Status As String,  _
                    ByVal Title As String,  _
                    ByVal StateExemptions As Integer,  _
                    ByVal Allowances As Integer,  _
                    ByVal AdditionalAllowances As Integer,  _
                    ByVal HeadOfHousehold As Boolean,  _
                    ByVal FilingStatus As String,  _
                    ByVal PayPeriod As String,  _
                    ByVal PayType As String,  _
                    ByVal Rate As Decimal,  _
                    ByVal OvertimeRate As Decimal,  _
                    ByVal AEIC As Boolean,  _
                    ByVal BothSpousesFilingCert As Boolean,  _
                    ByVal Notes As String,  _
                    ByVal D1Visible As Boolean,  _
                    ByVal D1Calc As String,  _
                    ByVal D2Visible As Boolean,  _
                    ByVal D2Calc As String,  _
                    ByVal D3Visible As Boolean,  _
                    ByVal D3Calc As String,  _
                    ByVal D4Visible As Boolean,  _
                    ByVal D4Calc As String,  _
                    ByVal P1Visible As Boolean,  _
                    ByVal P1Calc As String,  _
                    ByVal P2Visible As Boolean,  _
                    ByVal P2Calc As String,  _
                    ByVal P3Visible As Boolean,  _
                    ByVal P3Calc As String,  _
                    ByVal P4Visible As Boolean,  _
                    ByVal P4Calc As String,  _
                    ByVal EmpPicture As String,  _
                    ByVal DOB1 As Date,  _
                    ByVal HireDate1 As Date,  _
                    ByVal TerminationDate1 As Date) As EmployeesRow
            Dim rowEmployeesRow As EmployeesRow = CType(Me.NewRow,EmployeesRow)
            Dim columnValuesArray() As Object = New Object() {SSN, FirstName, MI, LastName, FormattedName, Address, City, State, Zip, DOB, HomePhone, CellPhone, HireDate, TerminationDate, Status, Title, StateExemptions, Allowances, AdditionalAllowances, HeadOfHousehold, FilingStatus, PayPeriod, PayType, Rate, OvertimeRate, AEIC, BothSpousesFilingCert, Notes, D1Visible, D1Calc, D2Visible, D2Calc, D3Visible, D3Calc, D4Visible, D4Calc, P1Visible, P1Calc, P2Visible, P2Calc, P3Visible, P3Calc, P4Visible, P4Calc, EmpPicture, Nothing, DOB1, HireDate1, TerminationDate1}
            rowEmployeesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeesRow)
            Return rowEmployeesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecID(ByVal RecID As Integer) As EmployeesRow
            Return CType(Me.Rows.Find(New Object() {RecID}),EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesDataTable = CType(MyBase.Clone,EmployeesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMI = MyBase.Columns("MI")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFormattedName = MyBase.Columns("FormattedName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnHireDate = MyBase.Columns("HireDate")
            Me.columnTerminationDate = MyBase.Columns("TerminationDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnStateExemptions = MyBase.Columns("StateExemptions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnAdditionalAllowances = MyBase.Columns("AdditionalAllowances")
            Me.columnHeadOfHousehold = MyBase.Columns("HeadOfHousehold")
            Me.columnFilingStatus = MyBase.Columns("FilingStatus")
            Me.columnPayPeriod = MyBase.Columns("PayPeriod")
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnOvertimeRate = MyBase.Columns("OvertimeRate")
            Me.columnAEIC = MyBase.Columns("AEIC")
            Me.columnBothSpousesFilingCert = MyBase.Columns("BothSpousesFilingCert")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnD1Visible = MyBase.Columns("D1Visible")
            Me.columnD1Calc = MyBase.Columns("D1Calc")
            Me.columnD2Visible = MyBase.Columns("D2Visible")
            Me.columnD2Calc = MyBase.Columns("D2Calc")
            Me.columnD3Visible = MyBase.Columns("D3Visible")
            Me.columnD3Calc = MyBase.Columns("D3Calc")
            Me.columnD4Visible = MyBase.Columns("D4Visible")
            Me.columnD4Calc = MyBase.Columns("D4Calc")
            Me.columnP1Visible = MyBase.Columns("P1Visible")
            Me.columnP1Calc = MyBase.Columns("P1Calc")
            Me.columnP2Visible = MyBase.Columns("P2Visible")
            Me.columnP2Calc = MyBase.Columns("P2Calc")
            Me.columnP3Visible = MyBase.Columns("P3Visible")
            Me.columnP3Calc = MyBase.Columns("P3Calc")
            Me.columnP4Visible = MyBase.Columns("P4Visible")
            Me.columnP4Calc = MyBase.Columns("P4Calc")
            Me.columnEmpPicture = MyBase.Columns("EmpPicture")
            Me.columnRecID = MyBase.Columns("RecID")
            Me.columnDOB1 = MyBase.Columns("DOB1")
            Me.columnHireDate1 = MyBase.Columns("HireDate1")
            Me.columnTerminationDate1 = MyBase.Columns("TerminationDate1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSSN = New Global.System.Data.DataColumn("SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSN)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMI = New Global.System.Data.DataColumn("MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMI)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFormattedName = New Global.System.Data.DataColumn("FormattedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormattedName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnHireDate = New Global.System.Data.DataColumn("HireDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate)
            Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnStateExemptions = New Global.System.Data.DataColumn("StateExemptions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateExemptions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnAdditionalAllowances = New Global.System.Data.DataColumn("AdditionalAllowances", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalAllowances)
            Me.columnHeadOfHousehold = New Global.System.Data.DataColumn("HeadOfHousehold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadOfHousehold)
            Me.columnFilingStatus = New Global.System.Data.DataColumn("FilingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilingStatus)
            Me.columnPayPeriod = New Global.System.Data.DataColumn("PayPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayPeriod)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnOvertimeRate = New Global.System.Data.DataColumn("OvertimeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimeRate)
            Me.columnAEIC = New Global.System.Data.DataColumn("AEIC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAEIC)
            Me.columnBothSpousesFilingCert = New Global.System.Data.DataColumn("BothSpousesFilingCert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBothSpousesFilingCert)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnD1Visible = New Global.System.Data.DataColumn("D1Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1Visible)
            Me.columnD1Calc = New Global.System.Data.DataColumn("D1Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1Calc)
            Me.columnD2Visible = New Global.System.Data.DataColumn("D2Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2Visible)
            Me.columnD2Calc = New Global.System.Data.DataColumn("D2Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2Calc)
            Me.columnD3Visible = New Global.System.Data.DataColumn("D3Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3Visible)
            Me.columnD3Calc = New Global.System.Data.DataColumn("D3Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3Calc)
            Me.columnD4Visible = New Global.System.Data.DataColumn("D4Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4Visible)
            Me.columnD4Calc = New Global.System.Data.DataColumn("D4Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4Calc)
            Me.columnP1Visible = New Global.System.Data.DataColumn("P1Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Visible)
            Me.columnP1Calc = New Global.System.Data.DataColumn("P1Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1Calc)
            Me.columnP2Visible = New Global.System.Data.DataColumn("P2Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Visible)
            Me.columnP2Calc = New Global.System.Data.DataColumn("P2Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2Calc)
            Me.columnP3Visible = New Global.System.Data.DataColumn("P3Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Visible)
            Me.columnP3Calc = New Global.System.Data.DataColumn("P3Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3Calc)
            Me.columnP4Visible = New Global.System.Data.DataColumn("P4Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Visible)
            Me.columnP4Calc = New Global.System.Data.DataColumn("P4Calc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4Calc)
            Me.columnEmpPicture = New Global.System.Data.DataColumn("EmpPicture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpPicture)
            Me.columnRecID = New Global.System.Data.DataColumn("RecID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecID)
            Me.columnDOB1 = New Global.System.Data.DataColumn("DOB1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB1)
            Me.columnHireDate1 = New Global.System.Data.DataColumn("HireDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate1)
            Me.columnTerminationDate1 = New Global.System.Data.DataColumn("TerminationDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecID}, true))
            Me.columnRecID.AutoIncrement = true
            Me.columnRecID.AutoIncrementSeed = -1
            Me.columnRecID.AutoIncrementStep = -1
            Me.columnRecID.AllowDBNull = false
            Me.columnRecID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployeesRow() As EmployeesRow
            Return CType(Me.NewRow,EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployeesRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployeesRowChanged(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployeesRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployeesRowChanging(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
