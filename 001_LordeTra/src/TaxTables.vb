Friend Module TaxTables
    ''' <summary>
    ''' The tax tables shipped in TaxTables.xml, read afresh on every call (Calc sets RowFilter on
    ''' the tables' views), with only the Fed and AEIC rows of this pay period and filing status.
    ''' Fed has Single and Married rows; Married Filing Jointly uses the Married ones.
    ''' </summary>
    Friend Function LoadTaxTables(ByVal PayPeriod As String, ByVal FilingStatus As String) As DataSet
        Dim ds As New DataSet
        ds.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxTables.xml"))
        For Each Row As DataRow In ds.Tables("Fed").Select()
            If Row("PayPeriod") <> PayPeriod Or Row("FilingStatus") <> IIf(FilingStatus = "Single", "Single", "Married") Then Row.Delete()
        Next
        For Each Row As DataRow In ds.Tables("AEIC").Select()
            If Row("PayPeriod") <> PayPeriod Or Row("FilingStatus") <> FilingStatus Then Row.Delete()
        Next
        Return ds
    End Function
End Module
