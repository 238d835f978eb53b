Option Strict Off
Option Explicit On

Partial Public Class LordeTraDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Forms941Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSPerc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.SSPerc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSPerc2' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.SSPerc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedPerc() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.MedPercColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedPerc' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.MedPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quarter() As String
            Get
                Try 
                    Return CType(Me(Me.tableForms941.QuarterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarter' in table 'Forms941' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableForms941.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpCountNull() As Boolean
            Return Me.IsNull(Me.tableForms941.EmpCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpCountNull()
            Me(Me.tableForms941.EmpCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWagesNull() As Boolean
            Return Me.IsNull(Me.tableForms941.WagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWagesNull()
            Me(Me.tableForms941.WagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedNull() As Boolean
            Return Me.IsNull(Me.tableForms941.FedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedNull()
            Me(Me.tableForms941.FedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableSSNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableSSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableSSNull()
            Me(Me.tableForms941.TaxableSSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableTipsNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableTipsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableTipsNull()
            Me(Me.tableForms941.TaxableTipsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableMedicareNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxableMedicareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableMedicareNull()
            Me(Me.tableForms941.TaxableMedicareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.SSTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSTaxNull()
            Me(Me.tableForms941.SSTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipsTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TipsTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipsTaxNull()
            Me(Me.tableForms941.TipsTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicareTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.MedicareTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicareTaxNull()
            Me(Me.tableForms941.MedicareTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotSSMedTaxNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TotSSMedTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotSSMedTaxNull()
            Me(Me.tableForms941.TotSSMedTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesBeforeAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesBeforeAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesBeforeAdjNull()
            Me(Me.tableForms941.TaxesBeforeAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.AdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjNull()
            Me(Me.tableForms941.AdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesAfterAdjNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesAfterAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesAfterAdjNull()
            Me(Me.tableForms941.TaxesAfterAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAEICNull() As Boolean
            Return Me.IsNull(Me.tableForms941.AEICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAEICNull()
            Me(Me.tableForms941.AEICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxesAfterAEICNull() As Boolean
            Return Me.IsNull(Me.tableForms941.TaxesAfterAEICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxesAfterAEICNull()
            Me(Me.tableForms941.TaxesAfterAEICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositsNull() As Boolean
            Return Me.IsNull(Me.tableForms941.DepositsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositsNull()
            Me(Me.tableForms941.DepositsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueNull() As Boolean
            Return Me.IsNull(Me.tableForms941.DueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueNull()
            Me(Me.tableForms941.DueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverPaymentNull() As Boolean
            Return Me.IsNull(Me.tableForms941.OverPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverPaymentNull()
            Me(Me.tableForms941.OverPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSPercNull() As Boolean
            Return Me.IsNull(Me.tableForms941.SSPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSPercNull()
            Me(Me.tableForms941.SSPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSPerc2Null() As Boolean
            Return Me.IsNull(Me.tableForms941.SSPerc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSPerc2Null()
            Me(Me.tableForms941.SSPerc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedPercNull() As Boolean
            Return Me.IsNull(Me.tableForms941.MedPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedPercNull()
            Me(Me.tableForms941.MedPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuarterNull() As Boolean
            Return Me.IsNull(Me.tableForms941.QuarterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuarterNull()
            Me(Me.tableForms941.QuarterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WagesRow
        Inherits Global.System.Data.DataRow
        
        Private tableWages As WagesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWages = CType(Me.Table,WagesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecID() As Integer
            Get
                Return CType(Me(Me.tableWages.RecIDColumn),Integer)
            End Get
            Set
                Me(Me.tableWages.RecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWages.EmpIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpID' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.EmpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableWages.CheckNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckNo' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.CheckNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayPeriodEnding() As Date
            Get
                Try 
                    Return CType(Me(Me.tableWages.PayPeriodEndingColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayPeriodEnding' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.PayPeriodEndingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurYear() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWages.CurYearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurYear' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.CurYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.TipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.GrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gross' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.GrossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.FedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fed' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.FedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.StateTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateTax' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.StateTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.SSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medicare() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.MedicareColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medicare' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.MedicareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AEIC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.AEICColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AEIC' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.AEICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableWages.CheckDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDate' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.CheckDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableWages.HoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hours' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableWages.OvertimeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvertimeHours' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.OvertimeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Net() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.NetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.NetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableWages.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.DD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD1' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.DD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.DD2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD2' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.DD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.DD3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD3' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.DD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DD4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.DD4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DD4' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.DD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PD1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.PD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD1' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.PD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PD2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.PD2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD2' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.PD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PD3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.PD3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD3' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.PD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PD4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.PD4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PD4' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.PD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.FedTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedTaxable' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.FedTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.StateTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateTaxable' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.StateTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSMedTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWages.SSMedTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSMedTaxable' in table 'Wages' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWages.SSMedTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpIDNull() As Boolean
            Return Me.IsNull(Me.tableWages.EmpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpIDNull()
            Me(Me.tableWages.EmpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckNoNull() As Boolean
            Return Me.IsNull(Me.tableWages.CheckNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckNoNull()
            Me(Me.tableWages.CheckNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayPeriodEndingNull() As Boolean
            Return Me.IsNull(Me.tableWages.PayPeriodEndingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPeriodEndingNull()
            Me(Me.tableWages.PayPeriodEndingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurYearNull() As Boolean
            Return Me.IsNull(Me.tableWages.CurYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurYearNull()
            Me(Me.tableWages.CurYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipsNull() As Boolean
            Return Me.IsNull(Me.tableWages.TipsColumn)
        End Function
        
    End Class
    
End Class
