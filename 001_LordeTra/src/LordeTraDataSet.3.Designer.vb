Partial Public Class LordeTraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FilingStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of FilingStatusRow)
        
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
            attribute2.FixedValue = "FilingStatusDataTable"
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
    Partial Public Class Forms941DataTable
        Inherits Global.System.Data.TypedTableBase(Of Forms941Row)
        
        Private columnRecID As Global.System.Data.DataColumn
        
        Private columnEmpCount As Global.System.Data.DataColumn
        
        Private columnWages As Global.System.Data.DataColumn
        
        Private columnFed As Global.System.Data.DataColumn
        
        Private columnTaxableSS As Global.System.Data.DataColumn
        
        Private columnTaxableTips As Global.System.Data.DataColumn
        
        Private columnTaxableMedicare As Global.System.Data.DataColumn
        
        Private columnSSTax As Global.System.Data.DataColumn
        
        Private columnTipsTax As Global.System.Data.DataColumn
        
        Private columnMedicareTax As Global.System.Data.DataColumn
        
        Private columnTotSSMedTax As Global.System.Data.DataColumn
        
        Private columnTaxesBeforeAdj As Global.System.Data.DataColumn
        
        Private columnAdj As Global.System.Data.DataColumn
        
        Private columnTaxesAfterAdj As Global.System.Data.DataColumn
        
        Private columnAEIC As Global.System.Data.DataColumn
        
        Private columnTaxesAfterAEIC As Global.System.Data.DataColumn
        
        Private columnDeposits As Global.System.Data.DataColumn
        
        Private columnDue As Global.System.Data.DataColumn
        
        Private columnOverPayment As Global.System.Data.DataColumn
        
        Private columnSSPerc As Global.System.Data.DataColumn
        
        Private columnSSPerc2 As Global.System.Data.DataColumn
        
        Private columnMedPerc As Global.System.Data.DataColumn
        
        Private columnQuarter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Forms941"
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
        Public ReadOnly Property EmpCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxableSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxableTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableTips
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxableMedicareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableMedicare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipsTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedicareTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicareTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotSSMedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotSSMedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxesBeforeAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxesBeforeAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxesAfterAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxesAfterAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AEICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAEIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxesAfterAEICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxesAfterAEIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSPerc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSPerc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MedPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuarterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarter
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Forms941Row
            Get
                Return CType(Me.Rows(index),Forms941Row)
            End Get
        End Property
        
        Public Event Forms941RowChanging As Forms941RowChangeEventHandler
        
        Public Event Forms941RowChanged As Forms941RowChangeEventHandler
        
        Public Event Forms941RowDeleting As Forms941RowChangeEventHandler
        
        Public Event Forms941RowDeleted As Forms941RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddForms941Row(ByVal row As Forms941Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddForms941Row( _
                    ByVal EmpCount As String,  _
                    ByVal Wages As String,  _
                    ByVal Fed As String,  _
                    ByVal TaxableSS As String,  _
                    ByVal TaxableTips As String,  _
                    ByVal TaxableMedicare As String,  _
                    ByVal SSTax As String,  _
                    ByVal TipsTax As String,  _
                    ByVal MedicareTax As String,  _
                    ByVal TotSSMedTax As String,  _
                    ByVal TaxesBeforeAdj As String,  _
                    ByVal Adj As String,  _
                    ByVal TaxesAfterAdj As String,  _
                    ByVal AEIC As String,  _
                    ByVal TaxesAfterAEIC As String,  _
                    ByVal Deposits As String,  _
                    ByVal Due As String,  _
                    ByVal OverPayment As String,  _
                    ByVal SSPerc As String,  _
                    ByVal SSPerc2 As String,  _
                    ByVal MedPerc As String,  _
                    ByVal Quarter As String) As Forms941Row
            Dim rowForms941Row As Forms941Row = CType(Me.NewRow,Forms941Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmpCount, Wages, Fed, TaxableSS, TaxableTips, TaxableMedicare, SSTax, TipsTax, MedicareTax, TotSSMedTax, TaxesBeforeAdj, Adj, TaxesAfterAdj, AEIC, TaxesAfterAEIC, Deposits, Due, OverPayment, SSPerc, SSPerc2, MedPerc, Quarter}
            rowForms941Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowForms941Row)
            Return rowForms941Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecID(ByVal RecID As Integer) As Forms941Row
            Return CType(Me.Rows.Find(New Object() {RecID}),Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Forms941DataTable = CType(MyBase.Clone,Forms941DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Forms941DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecID = MyBase.Columns("RecID")
            Me.columnEmpCount = MyBase.Columns("EmpCount")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnFed = MyBase.Columns("Fed")
            Me.columnTaxableSS = MyBase.Columns("TaxableSS")
            Me.columnTaxableTips = MyBase.Columns("TaxableTips")
            Me.columnTaxableMedicare = MyBase.Columns("TaxableMedicare")
            Me.columnSSTax = MyBase.Columns("SSTax")
            Me.columnTipsTax = MyBase.Columns("TipsTax")
            Me.columnMedicareTax = MyBase.Columns("MedicareTax")
            Me.columnTotSSMedTax = MyBase.Columns("TotSSMedTax")
            Me.columnTaxesBeforeAdj = MyBase.Columns("TaxesBeforeAdj")
            Me.columnAdj = MyBase.Columns("Adj")
            Me.columnTaxesAfterAdj = MyBase.Columns("TaxesAfterAdj")
            Me.columnAEIC = MyBase.Columns("AEIC")
            Me.columnTaxesAfterAEIC = MyBase.Columns("TaxesAfterAEIC")
            Me.columnDeposits = MyBase.Columns("Deposits")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnOverPayment = MyBase.Columns("OverPayment")
            Me.columnSSPerc = MyBase.Columns("SSPerc")
            Me.columnSSPerc2 = MyBase.Columns("SSPerc2")
            Me.columnMedPerc = MyBase.Columns("MedPerc")
            Me.columnQuarter = MyBase.Columns("Quarter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecID = New Global.System.Data.DataColumn("RecID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecID)
            Me.columnEmpCount = New Global.System.Data.DataColumn("EmpCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpCount)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnFed = New Global.System.Data.DataColumn("Fed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFed)
            Me.columnTaxableSS = New Global.System.Data.DataColumn("TaxableSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableSS)
            Me.columnTaxableTips = New Global.System.Data.DataColumn("TaxableTips", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableTips)
            Me.columnTaxableMedicare = New Global.System.Data.DataColumn("TaxableMedicare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableMedicare)
            Me.columnSSTax = New Global.System.Data.DataColumn("SSTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTax)
            Me.columnTipsTax = New Global.System.Data.DataColumn("TipsTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipsTax)
            Me.columnMedicareTax = New Global.System.Data.DataColumn("MedicareTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicareTax)
            Me.columnTotSSMedTax = New Global.System.Data.DataColumn("TotSSMedTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotSSMedTax)
            Me.columnTaxesBeforeAdj = New Global.System.Data.DataColumn("TaxesBeforeAdj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesBeforeAdj)
            Me.columnAdj = New Global.System.Data.DataColumn("Adj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdj)
            Me.columnTaxesAfterAdj = New Global.System.Data.DataColumn("TaxesAfterAdj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesAfterAdj)
            Me.columnAEIC = New Global.System.Data.DataColumn("AEIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAEIC)
            Me.columnTaxesAfterAEIC = New Global.System.Data.DataColumn("TaxesAfterAEIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxesAfterAEIC)
            Me.columnDeposits = New Global.System.Data.DataColumn("Deposits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposits)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnOverPayment = New Global.System.Data.DataColumn("OverPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverPayment)
            Me.columnSSPerc = New Global.System.Data.DataColumn("SSPerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPerc)
            Me.columnSSPerc2 = New Global.System.Data.DataColumn("SSPerc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSPerc2)
            Me.columnMedPerc = New Global.System.Data.DataColumn("MedPerc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedPerc)
            Me.columnQuarter = New Global.System.Data.DataColumn("Quarter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecID}, true))
            Me.columnRecID.AutoIncrement = true
            Me.columnRecID.AutoIncrementSeed = -1
            Me.columnRecID.AutoIncrementStep = -1
            Me.columnRecID.AllowDBNull = false
            Me.columnRecID.Unique = true
            Me.columnEmpCount.MaxLength = 50
            Me.columnWages.MaxLength = 50
            Me.columnFed.MaxLength = 50
            Me.columnTaxableSS.MaxLength = 50
            Me.columnTaxableTips.MaxLength = 50
            Me.columnTaxableMedicare.MaxLength = 50
            Me.columnSSTax.MaxLength = 50
            Me.columnTipsTax.MaxLength = 50
            Me.columnMedicareTax.MaxLength = 50
            Me.columnTotSSMedTax.MaxLength = 50
            Me.columnTaxesBeforeAdj.MaxLength = 50
            Me.columnAdj.MaxLength = 50
            Me.columnTaxesAfterAdj.MaxLength = 50
            Me.columnAEIC.MaxLength = 50
            Me.columnTaxesAfterAEIC.MaxLength = 50
            Me.columnDeposits.MaxLength = 50
            Me.columnDue.MaxLength = 50
            Me.columnOverPayment.MaxLength = 50
            Me.columnSSPerc.MaxLength = 50
            Me.columnSSPerc2.MaxLength = 50
            Me.columnMedPerc.MaxLength = 50
            Me.columnQuarter.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewForms941Row() As Forms941Row
            Return CType(Me.NewRow,Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Forms941Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Forms941Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Forms941RowChangedEvent) Is Nothing) Then
                RaiseEvent Forms941RowChanged(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Forms941RowChangingEvent) Is Nothing) Then
                RaiseEvent Forms941RowChanging(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Forms941RowDeletedEvent) Is Nothing) Then
                RaiseEvent Forms941RowDeleted(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Forms941RowDeletingEvent) Is Nothing) Then
                RaiseEvent Forms941RowDeleting(Me, New Forms941RowChangeEvent(CType(e.Row,Forms941Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveForms941Row(ByVal row As Forms941Row)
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
            attribute2.FixedValue = "Forms941DataTable"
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
    
End Class
