' Runs the main employee screen: an employee grid bound to EmployeesBindingSource, a wages view
' filtered to the selected employee, an optional employee picture, and two grouped list views of
' upcoming and past events. Table adapters load the Employees, Events and Wages tables into
' LordeTraDataSet. After each add, edit, delete or accepted dialog, the code writes through the
' adapters, refills the affected table and rebuilds the event lists with FillEventListView and
' FillPastEventListView. The curEvent field carries the event last clicked in either list from the
' click handlers to the event commands. Each employee's files sit in a folder under the common
' application data path named after FormattedName, so renames move that folder and deletes remove
' it. RestoreDatabase empties every table, reloads from an XML backup and remaps employee IDs.
Imports System.Drawing.Printing
Imports System.IO
Friend Class MainPrem
    ''' <summary>
    ''' The event last clicked in either event list. EventID -1 means no event is selected, and the
    ''' delete commands do nothing in that state. EmpID and EmpName are looked up through the
    ''' adapters when a row is clicked.
    ''' </summary>
    Private curEvent As SelectedEvent
    Private SaveExistEmp As Boolean
    Private SaveNewEmp As Boolean
    Private DocsModified As Boolean
    Private NewTreeView As TreeView
    Private EmpDocTreePath As String = ""

    ''' <summary>
    ''' Shows the btnCalcDefaults button on the EzPayroll form each time this screen becomes active.
    ''' </summary>
    Private Sub MainPrem_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        EzPayroll.btnCalcDefaults.Visible = True
    End Sub

    ''' <summary>
    ''' Disposes the form as soon as it closes, so a later use needs a new instance.
    ''' </summary>
    Private Sub MainPrem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Saves the panel height, the grid width and each named column width to My.Settings so that
    ''' MainPrem_Load can restore the layout. Any failure is reported and does not stop the close.
    ''' </summary>
    Private Sub MainPrem_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'save preferences to lordeTra settings
            With My.Settings
                .PanelTopHeight = PanelTop.Height
                ' The grid width is saved only while the picture is shown. In that state the grid
                ' is docked Left with its own width; otherwise it is docked Fill and its width is
                ' just the form's width.
                If PictureBoxEmp.Visible Then .EmpGridWidth = EmployeesDataGridView.Width
                .EmpNameWidth = EmployeesDataGridView.Columns("EmpName").Width
                .EmpAddrWidth = EmployeesDataGridView.Columns("EmpAddress").Width
                .EmpCityWidth = EmployeesDataGridView.Columns("EmpCity").Width
                .EmpCPhWidth = EmployeesDataGridView.Columns("EmpCellPhone").Width
                .EmpHPhWidth = EmployeesDataGridView.Columns("EmpHomePhone").Width
                .EmpStWidth = EmployeesDataGridView.Columns("EmpState").Width
                .EmpZipWidth = EmployeesDataGridView.Columns("EmpZip").Width
                .EmpTitleWidth = EmployeesDataGridView.Columns("EmpTitle").Width
            End With
        Catch ex As Exception
            ReportError("MainPrem FormClosing line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the saved layout, then fills Employees before Events and Wages. Both event lists
    ''' need all three tables loaded because they walk the Employees rows through the EmpEventsRel
    ''' relation to the Events rows.
    ''' </summary>
    Private Sub MainPrem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Open emp data
            'restore preferences from lordeTra settings
            With My.Settings
                PanelTop.Height = .PanelTopHeight
                EmployeesDataGridView.Width = .EmpGridWidth
                EmployeesDataGridView.Columns("EmpName").Width = .EmpNameWidth
                EmployeesDataGridView.Columns("EmpAddress").Width = .EmpAddrWidth
                EmployeesDataGridView.Columns("EmpCity").Width = .EmpCityWidth
                EmployeesDataGridView.Columns("EmpCellPhone").Width = .EmpCPhWidth
                EmployeesDataGridView.Columns("EmpHomePhone").Width = .EmpHPhWidth
                EmployeesDataGridView.Columns("EmpState").Width = .EmpStWidth
                EmployeesDataGridView.Columns("EmpZip").Width = .EmpZipWidth
                EmployeesDataGridView.Columns("EmpTitle").Width = .EmpTitleWidth
            End With
            'Populate emp grid and wage grid
            Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)
            ' FillPastEventListView may also run the once-a-day auto delete and refill Events
            ' before it builds its list.
            FillEventListView()
            FillPastEventListView()
            ' Setting Visible raises PictureBoxEmp_VisibleChanged, which docks the grid and shows
            ' or hides the splitter and the enable-pictures button to match.
            PictureBoxEmp.Visible = My.Settings.EnableEmpImages
        Catch ex As Exception
            ReportError("MainPrem Load line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the grid has no current employee, and points a titled tooltip at the given
    ''' control to say why. Callers use it as a guard and exit early on True. An exception also
    ''' returns True, so the caller aborts rather than work on a missing row.
    ''' </summary>
    Private Function NoEmployees(ByVal ControlToPointAt As Control, ByVal TipTitle As String, ByVal TipMsg As String) As Boolean
        Try
            If Me.EmployeesBindingSource.Current Is Nothing Then
                With ToolTip1
                    ' Stores the target control's name in the tooltip's Tag. ErrorTextBoxMouseMove
                    ' and ToolStrip1_MouseEnter compare against it, so they hide only a tooltip
                    ' that was shown on their own control.
                    .Tag = ControlToPointAt.Name
                    .ToolTipTitle = TipTitle
                    .Show(TipMsg, ControlToPointAt)
                End With
                Return True
            Else : Return False
            End If
        Catch ex As Exception
            ReportError("MainPrem NoEmployees line: " & Erl() & " ", ex)
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Deletes the current employee after confirmation. The wages and events are removed by
    ''' employee RecID first, then the employee's file folder, then the employee row itself. The
    ''' Finally block rebuilds both event lists whether the delete finished or failed partway
    ''' through.
    ''' </summary>
    Private Sub DeleteEmp()
        Dim ConfirmMessage As String
        Dim dirEmp As DirectoryInfo
        Dim dirEmpName As String
        Dim arrEmpFiles As FileInfo()
        Dim fNextFile As FileInfo
        Try
            ' Returns at once, showing the empty-list tooltip, when there is no current employee,
            ' so the RecID and FormattedName reads below always have a row.
            If NoEmployees(ToolStrip1, "No Employee to Delete", "Your employee list is empty") Then Exit Sub
            ConfirmMessage = "Deleting an employee will remove important historical" & vbCrLf _
                                & "wage information. You may instead set this employee's status" & vbCrLf _
                                & "to 'Inactive'. Do you wish to continue deleting " & vbCrLf _
                                & Me.EmployeesBindingSource.Current.Item("FormattedName") & "?"
            If MessageBox.Show(ConfirmMessage, "Please Confirm", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
            'Delete employee wages and events
            Me.WagesTableAdapter.DeleteEmpWages(Me.EmployeesBindingSource.Current.Item("RecID"))
            ' Each table is refilled right after its database delete, so the local Wages and
            ' Events tables no longer hold the removed employee's rows.
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)
            Me.EventsTableAdapter.DeleteEmpEvents(Me.EmployeesBindingSource.Current.Item("RecID"))
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            'Delete File Information
            dirEmpName = Application.CommonAppDataPath & "/" & Me.EmployeesBindingSource.Current.Item("FormattedName")
            ' The folder path is built from FormattedName, the same key EmpDetail uses when it
            ' moves files after a rename. The path must be built before the row is removed.
            dirEmp = New DirectoryInfo(dirEmpName)
            If dirEmp.Exists Then
                ' Only the files directly in the folder are deleted before the folder itself.
                ' DirectoryInfo.Delete() without the recursive flag throws when anything else is
                ' left, and the Catch below reports it.
                arrEmpFiles = dirEmp.GetFiles
                For Each fNextFile In arrEmpFiles
                    fNextFile.Delete()
                Next
                dirEmp.Delete()
            End If
            'Finalize deletions
            Me.EmployeesBindingSource.RemoveCurrent()
            ' The removal is committed to the binding source and then written to the database
            ' through the Employees adapter. Pending Wages edits are then written as well.
            Me.EmployeesBindingSource.EndEdit()
            Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
            Me.Validate()
            Me.WagesBindingSource.EndEdit()
            Me.WagesTableAdapter.Update(Me.LordeTraDataSet.Wages)
            ' After the removal another row may become current. Selecting the grid's current row
            ' keeps the highlight on it; the check skips this when the list is now empty and
            ' CurrentRow would have nothing to select.
            If Me.EmployeesBindingSource.Count > 0 Then
                Me.EmployeesDataGridView.CurrentRow.Selected = True
            End If
            ' Closes the PayChecksPrem form if it is open.
            If PayChecksPrem.Visible Then PayChecksPrem.Close()
        Catch ex As Exception
            ReportError("MainPrem EmployeeDelete line: " & Erl() & " ", ex)
        Finally
            ' The event lists are always rebuilt here, whatever happened in the Try. This also
            ' resets curEvent to no selection.
            FillEventListView()
            FillPastEventListView()
        End Try
    End Sub
    ''' <summary>
    ''' Hides the tooltip only when it is active and was shown for the control under the mouse, as
    ''' recorded in the tooltip's Tag by NoEmployees.
    ''' </summary>
    Private Sub ErrorTextBoxMouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If ToolTip1.Active And ToolTip1.Tag = sender.name Then
            ToolTip1.Hide(sender)
        End If
    End Sub
    ''' <summary>
    ''' Limits the wages view to the current employee by matching the Wages EmpID column against the
    ''' employee's RecID, written as a quoted literal. For example, RecID 12 gives the filter
    ''' EmpID='12'.
    ''' </summary>
    Private Sub SetWagesBindingSourceFilter()
        Try
            If Me.EmployeesBindingSource.Current Is Nothing Then
                ' With no current employee, the filter compares against an empty ID instead of a
                ' real one.
                Me.WagesBindingSource.Filter = "EmpID=''"
            Else
                Me.WagesBindingSource.Filter = "EmpID='" & Me.EmployeesBindingSource.Current.Item("RecID") & "'"
            End If
        Catch ex As Exception
            ReportError("MainPrem SetWagesFilter line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the grid selection moves. With no current row it shows the placeholder picture and
    ''' stops before any buttons change. Otherwise it sets the toolbar delete button and hands off
    ''' to EmployeeChanged.
    ''' </summary>
    Private Sub EmployeesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.CurrentChanged
        Try
            If IsNothing(Me.EmployeesBindingSource.Current) Then
                PictureBoxEmp.Image = My.Resources.NoPicture
                Exit Sub
            End If
            If EmployeesBindingSource.Count = 0 Then
                btnDeleteEmployee.Enabled = False
            Else : btnDeleteEmployee.Enabled = True
            End If
            EmployeeChanged()
        Catch myEx As Exception
            ReportError("MainPrem EmployeesBindingSource_CurrentChanged line: " & Erl() & " ", myEx)
        End Try

    End Sub
    ''' <summary>
    ''' Refilters the wages, loads the employee's picture when pictures are enabled, and turns both
    ''' sets of employee buttons on or off together. The btnEmp buttons are enabled or disabled; the
    ''' btnEmployee buttons are shown or hidden.
    ''' </summary>
    Private Sub EmployeeChanged()
        Try
            If Me.EmployeesBindingSource.Count > 0 Then
                SetWagesBindingSourceFilter()
                ' EmpPicture holds a file path, not the image itself. A DBNull value gives the
                ' no-picture image, a path to a missing file gives the not-found image, and an
                ' existing file is loaded through ImageLocation.
                If My.Settings.EnableEmpImages Then
                    'set picture emp image
                    If IsDBNull(Me.EmployeesBindingSource.Current.Item("EmpPicture")) Then
                        'No emp image
                        PictureBoxEmp.Image = My.Resources.NoPicture
                    Else
                        'inspect the emp image
                        If File.Exists(Me.EmployeesBindingSource.Current.Item("EmpPicture")) Then
                            'assign emp image
                            PictureBoxEmp.ImageLocation = Me.EmployeesBindingSource.Current.Item("EmpPicture")
                        Else : PictureBoxEmp.Image = My.Resources.PictureNotFound
                        End If
                    End If
                End If
                ' These two groups of buttons are switched as a pair, so both show the same state
                ' for the same employee count.
                btnEmpDetail.Enabled = True
                btnEmpSettings.Enabled = True
                btnDeleteEmp.Enabled = True
                btnEmpDocs.Enabled = True
                btnEmployeeDetail.Visible = True
                btnEmployeeSettings.Visible = True
                btnDeleteEmployee.Visible = True
                btnEmployeeDocs.Visible = True
            Else
                btnEmpDetail.Enabled = False
                btnEmpSettings.Enabled = False
                btnDeleteEmp.Enabled = False
                btnEmpDocs.Enabled = False
                btnEmployeeDetail.Visible = False
                btnEmployeeSettings.Visible = False
                btnDeleteEmployee.Visible = False
                btnEmployeeDocs.Visible = False
            End If
        Catch ex As Exception
            ReportError("MainPrem EmpBindPositionChanged line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Hides the tooltip when the mouse enters the toolbar, but only if NoEmployees pointed it at
    ''' the toolbar.
    ''' </summary>
    Private Sub ToolStrip1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip1.MouseEnter
        If ToolTip1.Tag = ToolStrip1.Name Then ToolTip1.Hide(ToolStrip1)
    End Sub
    ''' <summary>
    ''' Prints the screen through PrintScreen on the printer picked in the print dialog. Printing to
    ''' a file is turned off, and a cancelled dialog prints nothing.
    ''' </summary>
    Private Sub PrintMainScreen()
        Try
            'Printing
            With PrintDialog1
                .AllowPrintToFile = False
                If .ShowDialog() = DialogResult.OK Then
                    PrintScreen(.PrinterSettings)
                End If
            End With
        Catch ex As Exception
            ReportError("MainPrem PrintButton line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Toolbar button that prints the screen.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        PrintMainScreen()
    End Sub
    ''' <summary>
    ''' Both the click and the hover on the help button move focus to the toolbar.
    ''' </summary>
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ActiveControl = Me.ToolStrip1
    End Sub
    Private Sub HelpToolStripButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.MouseHover
        ActiveControl = Me.ToolStrip1
    End Sub
    ''' <summary>
    ''' Opens the employee editor on the current row. On OK it saves the row and, if FormattedName
    ''' changed, moves the employee's stored files into a folder under the new name. On cancel it
    ''' rolls back the row edit.
    ''' </summary>
    Private Sub EmpDetail()
        Dim DetailForm As EmployeeDetail
        Dim strOldEmpName As String
        Dim strNewEmpName As String
        Dim arrEmpFiles As FileInfo()
        Dim strRootPath As String
        Dim strOldPath As String
        Dim dirEmp As DirectoryInfo
        Dim dirNewEmp As DirectoryInfo
        Dim fNextFile As FileInfo
        Try
            If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub

            DetailForm = New EmployeeDetail(False, Me.EmployeesBindingSource, Me.EmployeesTableAdapter)
            ' The old name and its folder path are captured before the dialog opens, because the
            ' dialog edits the same row through EmployeesBindingSource and the old value is gone
            ' afterwards.
            strOldEmpName = Me.EmployeesBindingSource.Current.Item("FormattedName")
            'get the old path
            strRootPath = Application.CommonAppDataPath & "/"
            strOldPath = strRootPath & strOldEmpName
            'Show Details
            DetailForm.ShowDialog()
            If DetailForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' When the MDI parent has exactly two children (upper bound 1), the second one is
                ' closed.
                If MdiParent.MdiChildren.GetUpperBound(0) = 1 Then MdiParent.MdiChildren(1).Close()
                With Me.EmployeesBindingSource
                    strNewEmpName = Me.EmployeesBindingSource.Current.Item("FormattedName")
                    .EndEdit()
                    Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
                    ' For example, a rename from one FormattedName to another moves every file
                    ' from the old folder to the new one and then removes the old folder. Without
                    ' a rename, the files stay where they are.
                    If strNewEmpName <> strOldEmpName Then
                        'move any stored emp files
                        dirEmp = New DirectoryInfo(strOldPath)
                        arrEmpFiles = Nothing
                        ' If the old folder does not exist, arrEmpFiles stays Nothing. The new
                        ' folder is still created, and the move and delete below are skipped.
                        If dirEmp.Exists Then arrEmpFiles = dirEmp.GetFiles()
                        dirNewEmp = New DirectoryInfo(Application.CommonAppDataPath & "/" & Me.EmployeesBindingSource.Current.Item("FormattedName"))
                        ' DirectoryInfo.Create() does nothing if the folder already exists, so the
                        ' files can move into a folder that is already there.
                        dirNewEmp.Create()
                        If Not IsNothing(arrEmpFiles) Then
                            For Each fNextFile In arrEmpFiles
                                fNextFile.MoveTo(dirNewEmp.FullName & "/" & fNextFile.Name)
                            Next
                            ' If the folder existed but was empty, GetFiles returns an empty array
                            ' rather than Nothing, so the loop runs zero times and the empty old
                            ' folder is still deleted.
                            dirEmp.Delete()
                        End If
                    End If
                End With
                ' Groups and group headers use FormattedName, so both event lists are rebuilt to
                ' show the saved name.
                FillEventListView() : FillPastEventListView()
            Else : Me.EmployeesBindingSource.CancelEdit()
            End If

        Catch ex As Exception
            ReportError("MainPrem EmpDetail line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the PayrollDetail form on the current employee row. On OK it commits the edit and
    ''' saves the Employees table; on any other result it cancels the edit on the binding source.
    ''' </summary>
    Friend Sub PayrollDetail()


        Dim PayrollDetailForm As PayrollDetail
        Try
            If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub


            ' The form gets the current row itself as a DataRowView, so its changes land directly
            ' in the Employees table that the adapter saves below.
            PayrollDetailForm = New PayrollDetail(CType(Me.EmployeesBindingSource.Current, DataRowView))
            PayrollDetailForm.ShowDialog()
            If PayrollDetailForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' Uses the same check as EmpDetail: when there are exactly two MDI children, the
                ' second is closed.
                If MdiParent.MdiChildren.GetUpperBound(0) = 1 Then MdiParent.MdiChildren(1).Close()
                With Me.EmployeesBindingSource
                    .EndEdit()
                    Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
                End With
            Else : Me.EmployeesBindingSource.CancelEdit()
            End If

        Catch ex As Exception
            ReportError("MainPrem PayrollDetail line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Adds an employee through EmployeeDetail in new mode, sharing this form's binding source and
    ''' adapter.
    ''' </summary>
    Private Sub NewEmp()
        Dim NewEmpForm As EmployeeDetail
        Try
            'create new emp
            With Me
                NewEmpForm = New EmployeeDetail(True, .EmployeesBindingSource, .EmployeesTableAdapter)
            End With

            'show new form
            With NewEmpForm

                .ShowDialog()

                If .DialogResult = System.Windows.Forms.DialogResult.OK Then
                    ' On OK the new row is committed and inserted. The table is then refilled from
                    ' the database, and the selection moves to the last position.
                    Me.EmployeesBindingSource.EndEdit()
                    Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
                    ' RemoveCurrent comes before the refill, so what the grid shows afterwards is
                    ' exactly what the database returns.
                    Me.EmployeesBindingSource.RemoveCurrent()
                    Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
                    Me.EmployeesBindingSource.MoveLast()
                    FillEventListView() : FillPastEventListView()
                Else
                    ' On cancel, the row that was current while the dialog was open is removed and
                    ' any edit is cancelled, so nothing is saved.
                    EmployeesBindingSource.RemoveCurrent()
                    EmployeesBindingSource.CancelEdit()

                End If
            End With

        Catch ex As Exception
            ReportError("MainPrem NewEmp line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The toolbar button and the panel button both handle new employees.
    ''' </summary>
    Private Sub btnNewEmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewEmployee.Click, btnNewEmp.Click
        NewEmp()
    End Sub

    Private Sub btnDeleteEmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteEmp.Click, btnDeleteEmployee.Click
        DeleteEmp()
    End Sub

    Private Sub btnEmpDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpDetail.Click, btnEmployeeDetail.Click
        EmpDetail()
    End Sub

    Private Sub btnEmpSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpSettings.Click, btnEmployeeSettings.Click
        PayrollDetail()
    End Sub

    ''' <summary>
    ''' Opens the documents form for the current employee, passing its RecID as a string together
    ''' with its FormattedName.
    ''' </summary>
    Private Sub btnEmpDocs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpDocs.Click, btnEmployeeDocs.Click
        Dim EmpRecID As String
        Dim frmEmpDoc As FormDocuments
        Try
            If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub
            EmpRecID = CStr(Me.EmployeesBindingSource.Current.Item("RecID"))
            frmEmpDoc = New FormDocuments(EmpRecID, CStr(Me.EmployeesBindingSource.Current.Item("FormattedName")))
            frmEmpDoc.ShowDialog()
        Catch ex As Exception
            ReportError("MainPrem btnEmpDocs_Click line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Lets the user pick an image file for the current employee. The file's path is stored in
    ''' EmpPicture and saved at once, then shown in the picture box.
    ''' </summary>
    Private Sub InsertImage()
        Try
            With OpenFileDialog1
                'Filter by graphic type
                .DefaultExt = "jpg"
                .Filter = "JPEG (*.jpg,*.jpeg)|*.jpg;*.jpeg|" & _
                         "BMP (*.bmp)|*.bmp|" & _
                         "GIF (*.gif)|*.gif|" & _
                         "ICO (*.ico)|*.ico|" & _
                         "Paintbrush (*.pcc,*.pcx,*.scr)|*.pcc;*.pcx;*.scr|" & _
                         "Paintshop Pro (*.psp,*tub)|*.psp;*.tub|" & _
                         "Photoshop (*.pdd,*.psd)|*.pdd;*.psd|" & _
                         "TIFF (*.fax,*.tif,*.tiff)|*.fax;*.tif;*.tiff|" & _
                          "All Files (*.*)|*.*"
                .FilterIndex = 1
                ' FileName is cleared before the dialog opens. If the user cancels, it stays blank
                ' and the check below skips the update.
                .FileName = ""
                .Title = "FIB Notes - Select an image"
                'show dialog
                .ShowDialog()
                If .FileName <> "" Then
                    ' Only the path is stored. If the file is later moved or deleted,
                    ' EmployeeChanged shows the not-found image.
                    Me.EmployeesBindingSource.Current.Item("EmpPicture") = .FileName
                    Me.EmployeesBindingSource.EndEdit()
                    Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
                    PictureBoxEmp.ImageLocation = .FileName
                End If
            End With
        Catch ex As Exception
            ReportError("MainPrem btnInsertImage line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub SelectEmpPictureMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectEmpPictureMenu.Click
        If NoEmployees(PictureBoxEmp, "No Employee Selected", "Your employee list is empty") Then Exit Sub
        InsertImage()
    End Sub
    ''' <summary>
    ''' Turns pictures off in the settings and hides the picture box. Hiding it raises
    ''' PictureBoxEmp_VisibleChanged, which rearranges the layout.
    ''' </summary>
    Private Sub DisableEmployeePircturesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableEmployeePircturesMenu.Click
        My.Settings.EnableEmpImages = False
        PictureBoxEmp.Visible = False
    End Sub
    ''' <summary>
    ''' Keeps the layout in line with the picture's visibility. When the picture is shown, the
    ''' splitter appears and the grid docks Left beside it; when it is hidden, the enable button
    ''' appears and the grid fills the panel.
    ''' </summary>
    Private Sub PictureBoxEmp_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxEmp.VisibleChanged
        Try
            SplitterEmpPicture.Visible = CBool(sender.visible)
            btnEnableEmpPictures.Visible = CBool(Not sender.visible)
            If sender.visible Then
                EmployeesDataGridView.Dock = DockStyle.Left
            Else : EmployeesDataGridView.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            ReportError("MainPrem PictureBoxEmp_VisibleChangedline: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Turns pictures back on and then loads the current employee's image, using the same three
    ''' cases as EmployeeChanged.
    ''' </summary>
    Private Sub EnableEmpPictures()
        Try
            My.Settings.EnableEmpImages = True
            PictureBoxEmp.Visible = True
            ' Guards against an empty list, because Current would have no row to read EmpPicture
            ' from.
            If Me.EmployeesBindingSource.Count > 0 AndAlso My.Settings.EnableEmpImages Then
                If IsDBNull(Me.EmployeesBindingSource.Current.Item("EmpPicture")) Then
                    PictureBoxEmp.Image = My.Resources.NoPicture
                Else
                    If File.Exists(Me.EmployeesBindingSource.Current.Item("EmpPicture")) Then
                        PictureBoxEmp.ImageLocation = Me.EmployeesBindingSource.Current.Item("EmpPicture")
                    Else : PictureBoxEmp.Image = My.Resources.PictureNotFound
                    End If
                End If
            End If
        Catch ex As Exception
            ReportError("MainPrem EnableEmpPictures line: " & Erl() & " ", ex)
        End Try
    End Sub
    Private Sub btnEnableEmpPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnableEmpPictures.Click
        EnableEmpPictures()
    End Sub
    ''' <summary>
    ''' Clears the current employee's picture, but only when the list has an employee.
    ''' </summary>
    Private Sub RemoveEmpPictureMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveEmpPictureMenu.Click
        If NoEmployees(PictureBoxEmp, "No Pictures to Remove", "No Picture") Then Exit Sub
        RemoveEmpPicture()
    End Sub
    ''' <summary>
    ''' Writes DBNull to EmpPicture and saves it, so EmployeeChanged shows the no-picture image for
    ''' this employee from then on.
    ''' </summary>
    Private Sub RemoveEmpPicture()
        Try
            Me.EmployeesBindingSource.Current.Item("EmpPicture") = DBNull.Value
            Me.EmployeesBindingSource.EndEdit()
            Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
            PictureBoxEmp.Image = My.Resources.NoPicture
        Catch ex As Exception
            ReportError("MainPrem RemoveEmpPictures line: " & Erl() & " ", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the tab titles and the first column header from the grid's Tag and the number of rows
    ''' that pass the filter.
    ''' </summary>
    Private Sub ShowFilterHeaders()
        Try
            ' The Tag is expected to be Former, Current or Applicant. Any other value matches no
            ' case and leaves the headers unchanged.
            Select Case Me.EmployeesDataGridView.Tag
                Case "Former", "Current"
                    Me.TabUpcomingEvents.Text = "Future Events (" & Me.EmployeesDataGridView.Tag & " Employees)"
                    Me.TabEventHistory.Text = "Event History (" & Me.EmployeesDataGridView.Tag & " Employees)"
                    If Me.EmployeesBindingSource.Count > 0 Then
                        ' For example, Tag Current with 3 rows gives "3 Current Employees", and 1
                        ' row gives "1 Current Employees" with the singular word Employee.
                        Me.EmployeesDataGridView.Columns(0).HeaderText = CStr(Me.EmployeesBindingSource.Count) & " " & Me.EmployeesDataGridView.Tag & " " & IIf(Me.EmployeesBindingSource.Count = 1, "Employee", "Employees")
                    Else : Me.EmployeesDataGridView.Columns(0).HeaderText = "No " & Me.EmployeesDataGridView.Tag & " Employees"
                    End If
                Case "Applicant"
                    Me.TabUpcomingEvents.Text = "Future Events (Applicants)"
                    Me.TabEventHistory.Text = "Event History (Applicants)"
                    If Me.EmployeesBindingSource.Count > 0 Then
                        Me.EmployeesDataGridView.Columns(0).HeaderText = CStr(Me.EmployeesBindingSource.Count) & " " & IIf(Me.EmployeesBindingSource.Count = 1, "Applicant", "Applicants")
                    Else : Me.EmployeesDataGridView.Columns(0).HeaderText = "No Applicants"
                    End If
            End Select
        Catch ex As Exception
            ReportError("MainPrem ShowFilterHeaders line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the upcoming-events list. It creates one group for each employee that passes the
    ''' grid filter, sorted by FormattedName, and fills each group with that employee's events dated
    ''' today or later, sorted by date.
    ''' </summary>
    Friend Sub FillEventListView()
        Dim NewGroup As ListViewGroup
        Dim NewEvent As ListViewItem
        Dim Font As System.Drawing.Font
        Dim EmpRow As DataRowView
        Dim EmpTable As DataTable
        Dim EmpView As DataView
        Dim EventRow As DataRowView
        Dim EventTable As DataTable
        Dim EventView As DataView

        Try
            ' The headers are refreshed first, so the tab titles show the current filter even if
            ' the list build fails.
            ShowFilterHeaders()
            ' Resets the selected event so DeleteEvent and the per-employee deletes do nothing
            ' until a row is clicked again, and New Event takes the grid's employee.
            curEvent.EventID = -1
            curEvent.EmpID = 0
            ListViewEvents.Items.Clear()

            ' AcceptChanges commits every pending change in the dataset before the views are
            ' built. Rows marked deleted are dropped, and added or modified rows become unchanged.
            Me.LordeTraDataSet.AcceptChanges()

            EmpTable = Me.LordeTraDataSet.Tables("Employees")
            EventTable = Me.LordeTraDataSet.Tables("Events")

            ' The relation from Employees.RecID to Events.EmpID is added only once. Both list
            ' builders check for it, so either one can run first.
            If IsNothing(Me.LordeTraDataSet.Relations("EmpEventsRel")) Then
                Me.LordeTraDataSet.Relations.Add("EmpEventsRel", EmpTable.Columns("RecID"), EventTable.Columns("EmpID"))
            End If

            ' The employee view takes the grid's RowFilter, so the groups match exactly the
            ' employees listed in the grid.
            EmpView = New DataView(EmpTable, "", "FormattedName", System.Data.DataViewRowState.CurrentRows)
            EmpView.RowFilter = Me.EmployeesBindingSource.Filter

            Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)

            ' Every employee in the view gets a group, even one with no upcoming events.
            For Each EmpRow In EmpView
                ' Instantiate new group, set its props                
                NewGroup = New ListViewGroup
                With NewGroup
                    .Header = CStr(EmpRow.Item("FormattedName"))
                End With
                ' Add current group to listview's group collection
                ListViewEvents.Groups.Add(NewGroup)
                ' The child view holds only the event rows whose EmpID equals this employee's
                ' RecID.
                EventView = EmpRow.CreateChildView("EmpEventsRel")
                With EventView
                    ' The events are compared against today's short date string. An event dated
                    ' today falls in this upcoming list, and FillPastEventListView takes only
                    ' events before today.
                    .RowFilter = "EventDate>='" & Now.ToShortDateString & "'"
                    .Sort = "EventDate"
                    For Each EventRow In EventView
                        NewEvent = New ListViewItem
                        With NewEvent
                            ' Count - 1 is the index of the group added just above, so each item
                            ' lands under its own employee.
                            .Group = ListViewEvents.Groups.Item(ListViewEvents.Groups.Count - 1)
                            .Text = CStr(EventRow.Item("EventDate"))
                            .SubItems.Add(CStr(EventRow.Item("EventDesc")), Color.DarkBlue, Color.LightPink, Font)
                            ' The event's RecID goes in the item's Tag. The click handlers read it
                            ' back to set curEvent.
                            .Tag = EventRow.Item("RecID")
                        End With
                        'Add newevent to listview
                        ListViewEvents.Items.Add(NewEvent)
                    Next
                End With
            Next

            EmpTable.Dispose()
            EventTable.Dispose()
            EmpView.Dispose()
        Catch ex As Exception
            ReportError("MainPrem FillEventsListview  line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the past-events list in the same way as FillEventListView, but for events dated
    ''' before today.
    ''' </summary>
    Friend Sub FillPastEventListView()
        Dim NewGroup As ListViewGroup
        Dim NewEvent As ListViewItem
        Dim Font As System.Drawing.Font
        Dim EmpRow As DataRowView
        Dim EmpTable As DataTable
        Dim EmpView As DataView
        Dim EventRow As DataRowView
        Dim EventTable As DataTable
        Dim EventView As DataView

        Try
            ' Runs the adapter's AutoDelete at most once per calendar day. The settings record
            ' today's date after the first run, so later calls on the same day skip it. Events is
            ' refilled so the list does not show deleted rows.
            If My.Settings.LastAutoDelete < CDate(Now.ToShortDateString) Then
                Me.EventsTableAdapter.AutoDelete(CDate(Now.ToShortDateString))
                My.Settings.LastAutoDelete = CDate(Now.ToShortDateString)
                Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            End If
            ' Only the items are cleared here; this method does not reset curEvent.
            ListViewPastEvents.Items.Clear()

            EmpTable = Me.LordeTraDataSet.Tables("Employees")
            EventTable = Me.LordeTraDataSet.Tables("Events")

            If IsNothing(Me.LordeTraDataSet.Relations("EmpEventsRel")) Then
                Me.LordeTraDataSet.Relations.Add("EmpEventsRel", EmpTable.Columns("RecID"), EventTable.Columns("EmpID"))
            End If

            EmpView = New DataView(EmpTable, "", "FormattedName", System.Data.DataViewRowState.CurrentRows)
            EmpView.RowFilter = Me.EmployeesBindingSource.Filter
            Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)

            For Each EmpRow In EmpView
                ' Instantiate new group, set its props                
                NewGroup = New ListViewGroup
                With NewGroup
                    .Header = CStr(EmpRow.Item("FormattedName"))
                End With
                ' Add current group to listview's group collection
                ListViewPastEvents.Groups.Add(NewGroup)
                EventView = EmpRow.CreateChildView("EmpEventsRel")
                With EventView
                    ' The filter uses strictly less than today, the opposite side of the cut used
                    ' in FillEventListView, so an event dated today appears only in the upcoming
                    ' list.
                    .RowFilter = "EventDate<'" & Now.ToShortDateString & "'"
                    .Sort = "EventDate"
                    For Each EventRow In EventView
                        NewEvent = New ListViewItem
                        With NewEvent
                            .Group = ListViewPastEvents.Groups.Item(ListViewPastEvents.Groups.Count - 1)
                            .Text = CStr(EventRow.Item("EventDate"))
                            .SubItems.Add(CStr(EventRow.Item("EventDesc")), Color.DarkBlue, Color.LightPink, Font)
                            .Tag = EventRow.Item("RecID")
                        End With
                        'Add newevent to listview
                        ListViewPastEvents.Items.Add(NewEvent)
                    Next
                End With
            Next

            EmpTable.Dispose()
            EventTable.Dispose()
            EmpView.Dispose()
        Catch ex As Exception
            ReportError("MainPrem FillEventsListview  line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the event form with the selected event's ID, the new/edit flag and the employee ID. On
    ''' OK it refills Events and rebuilds both lists, because a date change can move an event from
    ''' one list to the other.
    ''' </summary>
    Private Sub ShowEvent(ByVal NewEvent As Boolean, ByVal EmpID As Long)
        Dim ShowEventForm As FormEvents = New FormEvents(curEvent.EventID, NewEvent, EmpID)
        With ShowEventForm
            .ShowDialog()
            If .DialogResult = System.Windows.Forms.DialogResult.OK Then
                'update db
                Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
                FillEventListView()
                FillPastEventListView()
            End If
        End With
    End Sub
    ''' <summary>
    ''' When exactly one row is selected, records its event ID from the Tag and looks up the
    ''' employee's ID and name through the adapters. With any other count, curEvent is left as it
    ''' was.
    ''' </summary>
    Private Sub ListViewEvents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewEvents.Click
        Try
            If ListViewEvents.SelectedItems.Count = 1 Then
                curEvent.EventID = CLng(ListViewEvents.SelectedItems.Item(0).Tag)
                curEvent.EmpID = Me.EventsTableAdapter.GetEmpID(CInt(curEvent.EventID))
                curEvent.EmpName = EmployeesTableAdapter.GetEmpName(CInt(curEvent.EmpID))
            End If
        Catch ex As Exception
            ReportError("MainPrem ListViewEvents_Click  line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Pressing Delete in the upcoming list deletes the selected event after confirmation.
    ''' </summary>
    Private Sub ListViewEvents_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListViewEvents.KeyUp
        If e.KeyCode = Keys.Delete Then DeleteEvent()
    End Sub

    ''' <summary>
    ''' Adds an event for the employee of the last clicked event. When no event is selected, it uses
    ''' the employee selected in the grid.
    ''' </summary>
    Private Sub AddAnEventMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAnEventMenu.Click
        If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub

        ' EmpID is 0 after the lists are rebuilt. In that case the grid's current RecID is used.
        If curEvent.EmpID > 0 Then
            ShowEvent(True, curEvent.EmpID)
        Else : Me.ShowEvent(True, CLng(Me.EmployeesBindingSource.Current.Item("RecID")))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same employee choice as AddAnEventMenu_Click, but opens the event form in edit mode
    ''' with curEvent.EventID.
    ''' </summary>
    Private Sub ModifyEventMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyEventMenu.Click
        If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub

        If curEvent.EmpID > 0 Then
            ShowEvent(False, curEvent.EmpID)
        Else : Me.ShowEvent(False, CLng(Me.EmployeesBindingSource.Current.Item("RecID")))
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected event after confirmation, refills Events and rebuilds only the list
    ''' that has focus.
    ''' </summary>
    Private Sub DeleteEvent()
        Try
            ' -1 is the value the list rebuild leaves in EventID, so this exits until a row has
            ' been clicked again.
            If curEvent.EventID = -1 Then Exit Sub
            If MessageBox.Show("Delete the selected event?", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            Me.EventsTableAdapter.DeleteEvent(CInt(curEvent.EventID))
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            ' If the upcoming list has focus, only it is rebuilt. Any other focused control leads
            ' to a rebuild of the past list.
            If Me.ActiveControl.Name = "ListViewEvents" Then
                FillEventListView()
            Else : FillPastEventListView()
            End If
        Catch ex As Exception
            ReportError("MainPrem DeleteEvent  line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes all past events for curEvent's employee after confirmation. Today's date is passed
    ''' to the adapter as the cut-off, and only the past list is rebuilt.
    ''' </summary>
    Private Sub DeleteEmpPastEvents()
        Try
            If curEvent.EventID = -1 Then Exit Sub
            If MessageBox.Show("Delete all past events for " & curEvent.EmpName & "?", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            Me.EventsTableAdapter.DeleteEmpPastEvents(CInt(curEvent.EmpID), CDate(Now.ToShortDateString))
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            FillPastEventListView()
        Catch ex As Exception
            ReportError("MainPrem DeleteEmpPastEvents  line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current and future events for curEvent's employee after confirmation, using
    ''' today's date as the cut-off. Only the upcoming list is rebuilt.
    ''' </summary>
    Private Sub DeleteEmpComingEvents()
        Try
            If curEvent.EventID = -1 Then Exit Sub
            If MessageBox.Show("Delete all current and future events for " & curEvent.EmpName & "?", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            Me.EventsTableAdapter.DeleteEmpComingEvents(CInt(curEvent.EmpID), CDate(Now.ToShortDateString))
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            FillEventListView()
        Catch ex As Exception
            ReportError("MainPrem DeleteEmpComingEvents  line: " & Erl() & " ", ex)
        End Try
    End Sub
    Private Sub DeleteEventMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEventMenu.Click
        DeleteEvent()
    End Sub
    ''' <summary>
    ''' Shows the Employee Events, Modify and Delete items only when exactly one row is selected in
    ''' the list that has focus. The Employee Events item is titled with the name stored in
    ''' curEvent.
    ''' </summary>
    Private Sub ContextMenuEvents_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuEvents.Opening
        Dim intSelectedCount As Integer

        Try
            ' If neither list has focus, the count stays 0 and the event items are hidden.
            Select Case Me.ActiveControl.Name
                Case "ListViewEvents"
                    intSelectedCount = ListViewEvents.SelectedItems.Count
                Case "ListViewPastEvents"
                    intSelectedCount = ListViewPastEvents.SelectedItems.Count
            End Select

            If intSelectedCount = 1 Then
                EmployeeEventsMenu.Visible = True
                EmployeeEventsMenu.Text = curEvent.EmpName & " Events"
                ModifyEventMenu.Visible = True
                DeleteEventMenu.Visible = True
            Else
                EmployeeEventsMenu.Visible = False
                ModifyEventMenu.Visible = False
                DeleteEventMenu.Visible = False
            End If
        Catch ex As Exception
            ReportError("MainPrem ContextMenuEvents_Opening  line: " & Erl() & " ", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Works like ListViewEvents_Click but for the past-events list, so curEvent follows whichever
    ''' list was clicked last.
    ''' </summary>
    Private Sub ListViewPastEvents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewPastEvents.Click
        Try
            If ListViewPastEvents.SelectedItems.Count = 1 Then
                curEvent.EventID = CLng(ListViewPastEvents.SelectedItems.Item(0).Tag)
                curEvent.EmpID = Me.EventsTableAdapter.GetEmpID(CInt(curEvent.EventID))
                curEvent.EmpName = EmployeesTableAdapter.GetEmpName(CInt(curEvent.EmpID))
            End If
        Catch ex As Exception
            ReportError("MainPrem ListViewPastEvents_Click  line: " & Erl() & " ", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces all data with the contents of an XML backup. Events, 941 forms, print settings,
    ''' wages and employees are cleared in that order, the backup is read into the dataset and
    ''' inserted, and then each child row's EmpID is remapped from the old employee RecID to the new
    ''' one.
    ''' </summary>
    Friend Sub RestoreDatabase()
        ' Without the isPremium flag, the method shows a message and exits before creating any of
        ' the local objects that the Finally block disposes.
        If Not isPremium Then
            'not licensed
            MessageBox.Show("Database restores apply only to" & vbCrLf & _
                            "Quality Plus versions of LordeTra.", "You are using the basic version of LordeTra", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If
        Dim strSavedDataFile As String = ""
        Dim DeleteEvents As New BindingSource
        Dim Delete941s As New BindingSource
        Dim Forms941Adapter As New LordeTraDataSetTableAdapters.Forms941TableAdapter
        Dim DeletePrintSettings As New BindingSource
        Dim PrintSettingsAdapter As New LordeTraDataSetTableAdapters.CheckPrintSettingsTableAdapter
        Dim EmpRestoreCollect As New Collection
        Dim SavedEmpFilter As String
        Dim SavedWagesFilter As String

        Try
            With OpenFileDialog1
                .FileName = ""
                .Title = "Restore Database From.."
                .Filter = "XML Backup File|*.xml"
                .ShowDialog()
                ' A blank file name means the dialog was cancelled. The GoTo jumps to the label at
                ' the end of the Try, and the Finally block still runs.
                If .FileName <> "" Then strSavedDataFile = .FileName Else GoTo DoneRestoring
            End With
            If MessageBox.Show("Restoring a database will completely replace your current data." & vbCrLf & _
                               "Are you sure that you want to restore from:" & vbCrLf & _
                               strSavedDataFile & "?", "Please Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then GoTo DoneRestoring

            ' Changes the cursor to the wait cursor while the restore runs. Both the success path
            ' and the Catch set it back to the default cursor.
            Me.Cursor = Cursors.WaitCursor

            'Delete All Events
            DeleteEvents.DataSource = Me.LordeTraDataSet
            ' Each table is filled and then emptied row by row through its own binding source. The
            ' deletions are sent to the database with Update. The child tables are cleared before
            ' Employees.
            DeleteEvents.DataMember = "Events"

            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)

            While DeleteEvents.Count > 0
                DeleteEvents.RemoveCurrent()
            End While
            DeleteEvents.EndEdit()
            Me.EventsTableAdapter.Update(Me.LordeTraDataSet.Events)

            'delete 941's
            Delete941s.DataSource = Me.LordeTraDataSet
            Delete941s.DataMember = "Forms941"

            Forms941Adapter.Fill(Me.LordeTraDataSet.Forms941)

            While Delete941s.Count > 0
                Delete941s.RemoveCurrent()
            End While
            Delete941s.EndEdit()
            Forms941Adapter.Update(Me.LordeTraDataSet.Forms941)

            'delete print setting for 941's
            DeletePrintSettings.DataSource = Me.LordeTraDataSet
            DeletePrintSettings.DataMember = "CheckPrintSettings"

            PrintSettingsAdapter.Fill(Me.LordeTraDataSet.CheckPrintSettings)

            While DeletePrintSettings.Count > 0
                DeletePrintSettings.RemoveCurrent()
            End While
            DeletePrintSettings.EndEdit()
            PrintSettingsAdapter.Update(Me.LordeTraDataSet.CheckPrintSettings)

            'Delete all wages and employees
            SavedWagesFilter = Me.WagesBindingSource.Filter
            ' The wages filter is saved and removed so every wage row is visible and deleted, not
            ' just the current employee's. It is put back at the end.
            WagesBindingSource.RemoveFilter()
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)
            While WagesBindingSource.Count > 0
                WagesBindingSource.RemoveCurrent()
            End While
            WagesBindingSource.EndEdit()
            WagesTableAdapter.Update(Me.LordeTraDataSet.Wages)

            ' The employee filter is handled the same way, so employees hidden by the grid filter
            ' are deleted too.
            SavedEmpFilter = EmployeesBindingSource.Filter
            EmployeesBindingSource.RemoveFilter()
            Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
            While EmployeesBindingSource.Count > 0
                EmployeesBindingSource.RemoveCurrent()
            End While
            EmployeesBindingSource.EndEdit()
            EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)

            ' Clear followed by AcceptChanges leaves the dataset empty with no pending changes.
            ' The rows that ReadXml loads next are then the only changes for Update to send.
            Me.LordeTraDataSet.Clear()
            Me.LordeTraDataSet.AcceptChanges()

            'Restore employee, wage, and form941 tables
            Using BackupReader As System.Xml.XmlReader = System.Xml.XmlReader.Create(strSavedDataFile, New System.Xml.XmlReaderSettings With {.DtdProcessing = System.Xml.DtdProcessing.Prohibit, .XmlResolver = Nothing})
                Me.LordeTraDataSet.ReadXml(BackupReader)
            End Using

            'Restore employees
            For i As Integer = 0 To Me.LordeTraDataSet.Employees.Count - 1
                'set the emp id (old id) property
                Dim currEmpMatch As New EmpIDMatches
                ' A Collection keyed by FormattedName records each employee's RecID as it appears
                ' in the backup. Two employees with the same FormattedName would make Add throw,
                ' and the restore would stop in the Catch.
                EmpRestoreCollect.Add(currEmpMatch, CStr(Me.LordeTraDataSet.Employees.Item(i)("FormattedName")))
                EmpRestoreCollect(Me.LordeTraDataSet.Employees.Item(i)("FormattedName")).oldid = Me.LordeTraDataSet.Employees.Item(i)("RecID")
            Next

            ' Constraints are switched off so that rows from all tables can be written in any
            ' order. The Finally block switches them back on.
            Me.LordeTraDataSet.EnforceConstraints = False
            Me.EmployeesTableAdapter.Update(Me.LordeTraDataSet.Employees)
            Me.EventsTableAdapter.Update(Me.LordeTraDataSet.Events)
            Me.WagesTableAdapter.Update(Me.LordeTraDataSet.Wages)
            Forms941Adapter.Update(Me.LordeTraDataSet.Forms941)
            PrintSettingsAdapter.Update(Me.LordeTraDataSet.CheckPrintSettings)

            Me.LordeTraDataSet.AcceptChanges()
            ' After the insert, Employees is refilled so the grid shows the RecIDs the database
            ' assigned.
            Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
            ' Each refilled employee is matched to its backup entry by FormattedName. For example,
            ' if an employee's backup RecID was 7 and the refill shows 12, RestoreEmpID(12, 7) is
            ' called on the Events and Wages adapters.
            For intEmp As Integer = 0 To Me.EmployeesBindingSource.Count - 1
                'Match employee, find new id and fill the old id with the new
                EmpRestoreCollect(Me.EmployeesBindingSource.Item(intEmp)("FormattedName")).NewID = Me.EmployeesBindingSource.Item(intEmp)("RecID")
                Dim OldEmpID As Long = EmpRestoreCollect(Me.EmployeesBindingSource.Item(intEmp)("FormattedName")).oldid
                Dim NewEmpID As Long = EmpRestoreCollect(Me.EmployeesBindingSource.Item(intEmp)("FormattedName")).NewID
                Me.EventsTableAdapter.RestoreEmpID(CInt(NewEmpID), CInt(OldEmpID))
                Me.WagesTableAdapter.RestoreEmpID(CInt(NewEmpID), CInt(OldEmpID))
            Next

            ' Each table is saved and then refilled, so the dataset holds the remapped EmpID
            ' values and the new keys.
            Me.EventsTableAdapter.Update(Me.LordeTraDataSet.Events)
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            Me.WagesTableAdapter.Update(Me.LordeTraDataSet.Wages)
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)
            Forms941Adapter.Update(Me.LordeTraDataSet.Forms941)
            Forms941Adapter.Fill(Me.LordeTraDataSet.Forms941)
            PrintSettingsAdapter.Update(Me.LordeTraDataSet.CheckPrintSettings)
            PrintSettingsAdapter.Fill(Me.LordeTraDataSet.CheckPrintSettings)
            ' Putting the saved filters back returns the grid and the wages view to the employees
            ' they showed before the restore.
            EmployeesBindingSource.Filter = SavedEmpFilter
            WagesBindingSource.Filter = SavedWagesFilter
            FillEventListView() : FillPastEventListView()
            ' If EzPayroll has more than one MDI child, its second child is closed.
            If EzPayroll.MdiChildren.GetUpperBound(0) > 0 Then EzPayroll.MdiChildren(1).Close()
            Me.Cursor = Cursors.Default
            MessageBox.Show("The database has been successfully restored", "Database Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
' Target of the GoTo for a cancelled file dialog or a declined confirmation. Execution falls
' through from here to the Finally block.
DoneRestoring:

        Catch ex As Exception
            ' The cursor is reset first, so it is not left as the wait cursor after the error
            ' report.
            Me.Cursor = Cursors.Default
            ReportError("MainPrem RestoreDatabase line: " & Erl() & " ", ex)
        Finally
            ' This runs on every path, including early exits, so constraints are always switched
            ' back on.
            LordeTraDataSet.EnforceConstraints = True
            EventsTableAdapter.Dispose()
            DeleteEvents.Dispose()
            Forms941Adapter.Dispose()
            Delete941s.Dispose()
            PrintSettingsAdapter.Dispose()
            DeletePrintSettings.Dispose()
        End Try
    End Sub

    Private Sub DeleteEmployeePastEventsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEmployeePastEventsMenu.Click
        DeleteEmpPastEvents()
    End Sub

    Private Sub DeleteEmployeeComingEventsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEmployeeComingEventsMenu.Click
        DeleteEmpComingEvents()
    End Sub
    ''' <summary>
    ''' Paints the toolbar background with a vertical gradient from Gainsboro at the top to
    ''' GhostWhite at the bottom.
    ''' </summary>
    Private Sub ToolStrip1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ToolStrip1.Paint
        ' Width and height are reduced by one, so the rectangle ends on the last pixel inside the
        ' control.
        Dim r As Rectangle = New Rectangle(0, 0, sender.Width - 1, sender.Height - 1)
        Using brush As New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.Gainsboro, Color.GhostWhite, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(brush, r)
        End Using
    End Sub
    ''' <summary>
    ''' Sets the tooltip title and shows the message over the given window. The tooltip is shown
    ''' while inactive, then activated and shown again.
    ''' </summary>
    Private Sub ShowToolTip(ByVal WindowControl As System.Windows.Forms.IWin32Window, ByVal ToolTipTitle As String, ByVal ToolTipMessage As String)
        ' Initialize the ToolTip control.
        With ToolTip1
            .ToolTipTitle = ToolTipTitle
            .Active = False
            .Show(ToolTipMessage, WindowControl)
            .Active = True
            .Show(ToolTipMessage, WindowControl)
        End With
    End Sub

    ''' <summary>
    ''' Adds an event for the employee selected in the grid, even if an event row is selected.
    ''' AddAnEventMenu_Click works differently.
    ''' </summary>
    Private Sub btnNewEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewEvent.Click
        If NoEmployees(ToolStrip1, "No Employee Selected", "Your employee list is empty") Then Exit Sub
        Me.ShowEvent(True, CLng(Me.EmployeesBindingSource.Current.Item("RecID")))
    End Sub

    ''' <summary>
    ''' Double-clicking a cell's content in the employee grid opens the same editor as the detail
    ''' buttons.
    ''' </summary>
    Private Sub EmployeesDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EmployeesDataGridView.CellContentDoubleClick
        Me.EmpDetail()
    End Sub

End Class
