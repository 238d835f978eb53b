Option Strict Off
Option Explicit On

Partial Public Class LordeTraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployeesRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployeesRowDeleted(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployeesRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployeesRowDeleting(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployeesRow(ByVal row As EmployeesRow)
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
            attribute2.FixedValue = "EmployeesDataTable"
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
        
        Private Sub EmployeesDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.P1VisibleColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CheckPrintSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckPrintSettings As CheckPrintSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckPrintSettings = CType(Me.Table,CheckPrintSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableCheckPrintSettings.RecIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckPrintSettings.RecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrintSettings.ObjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectName' in table 'CheckPrintSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrintSettings.ObjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectX() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrintSettings.ObjectXColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectX' in table 'CheckPrintSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrintSettings.ObjectXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectY() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrintSettings.ObjectYColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectY' in table 'CheckPrintSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrintSettings.ObjectYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObjectVisible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCheckPrintSettings.ObjectVisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObjectVisible' in table 'CheckPrintSettings' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckPrintSettings.ObjectVisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectNameNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrintSettings.ObjectNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectNameNull()
            Me(Me.tableCheckPrintSettings.ObjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectXNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrintSettings.ObjectXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectXNull()
            Me(Me.tableCheckPrintSettings.ObjectXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectYNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrintSettings.ObjectYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectYNull()
            Me(Me.tableCheckPrintSettings.ObjectYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObjectVisibleNull() As Boolean
            Return Me.IsNull(Me.tableCheckPrintSettings.ObjectVisibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObjectVisibleNull()
            Me(Me.tableCheckPrintSettings.ObjectVisibleColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EventsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEvents As EventsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEvents = CType(Me.Table,EventsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableEvents.RecIDColumn),Integer)
            End Get
            Set
                Me(Me.tableEvents.RecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEvents.EmpIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpID' in table 'Events' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvents.EmpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEvents.EventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventDate' in table 'Events' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvents.EventDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvents.EventDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventDesc' in table 'Events' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvents.EventDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoDelete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEvents.AutoDeleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDelete' in table 'Events' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvents.AutoDeleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpIDNull() As Boolean
            Return Me.IsNull(Me.tableEvents.EmpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpIDNull()
            Me(Me.tableEvents.EmpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEventDateNull() As Boolean
            Return Me.IsNull(Me.tableEvents.EventDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEventDateNull()
            Me(Me.tableEvents.EventDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEventDescNull() As Boolean
            Return Me.IsNull(Me.tableEvents.EventDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEventDescNull()
            Me(Me.tableEvents.EventDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoDeleteNull() As Boolean
            Return Me.IsNull(Me.tableEvents.AutoDeleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoDeleteNull()
            Me(Me.tableEvents.AutoDeleteColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilingStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableFilingStatus As FilingStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilingStatus = CType(Me.Table,FilingStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableFilingStatus.RecIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFilingStatus.RecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableFilingStatus.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'FilingStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFilingStatus.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableFilingStatus.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableFilingStatus.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Forms941Row
        Inherits Global.System.Data.DataRow
        
        Private tableForms941 As Forms941DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableForms941 = CType(Me.Table,Forms941DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableForms941.RecIDColumn),Integer)
            End Get
            Set
                Me(Me.tableForms941.RecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.EmpCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCount' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.EmpCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wages() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.WagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.WagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.FedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxableSS() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxableSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableSS' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxableSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxableTips() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxableTipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableTips' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxableTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxableMedicare() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxableMedicareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableMedicare' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxableMedicareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.SSTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.SSTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipsTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TipsTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TipsTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicareTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.MedicareTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicareTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.MedicareTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotSSMedTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TotSSMedTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotSSMedTax' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TotSSMedTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxesBeforeAdj() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxesBeforeAdjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesBeforeAdj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxesBeforeAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adj() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.AdjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.AdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxesAfterAdj() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxesAfterAdjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesAfterAdj' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxesAfterAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AEIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.AEICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AEIC' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.AEICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxesAfterAEIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.TaxesAfterAEICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxesAfterAEIC' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.TaxesAfterAEICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposits() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.DepositsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposits' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.DepositsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Due() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.DueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Due' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverPayment() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.OverPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverPayment' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.OverPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSPerc() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.SSPercColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPerc' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.SSPercColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
