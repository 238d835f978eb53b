''' <summary>
''' Lets the user pick one CurYear value from the Wages table. The caller passes the starting year
''' in Tag and reads SelectedYear only when DialogResult is OK; no selection gives Cancel.
''' </summary>
Public Class DialogYears
    Public SelectedYear As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try

            If Me.ListBoxYears.SelectedItem Is Nothing Then
                DialogResult = Windows.Forms.DialogResult.Cancel
            Else
                ' Non-numeric text makes CInt throw before Close, so the error is reported and the
                ' dialog stays open.
                SelectedYear = CInt(ListBoxYears.Text)
                DialogResult = Windows.Forms.DialogResult.OK
            End If
            Me.Close()
        Catch ex As Exception
            ReportError("DialogYears Ok  line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogYears_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.WagesTableAdapter.FillYears(Me.LordeTraDataSet.Wages)
            ' The list goes through WagesBindingSource (Mono's ListBox shows no "Wages.CurYear" of a
            ' DataSet). Moving its Position alone does not always select the row in the list.
            ListBoxYears.DataSource = WagesBindingSource
            ListBoxYears.DisplayMember = "CurYear"
            WagesBindingSource.Position = WagesBindingSource.Find("CurYear", Me.Tag)
            ' FindStringExact returns -1 when Tag's year is not listed, which clears the
            ' selection, so OK then yields Cancel.
            ListBoxYears.SelectedIndex = ListBoxYears.FindStringExact(CStr(Me.Tag))

        Catch ex As Exception
            ReportError("DialogYears Load  line: " & Erl() & " ", ex)
        End Try

    End Sub

    Private Sub WagesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits and EndEdit pushes the current row into the
        ' table; both must run before Update writes the changes.
        Me.Validate()
        Me.WagesBindingSource.EndEdit()
        Me.WagesTableAdapter.Update(Me.LordeTraDataSet.Wages)
    End Sub
End Class
