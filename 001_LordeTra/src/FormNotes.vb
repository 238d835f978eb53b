Imports System.IO

''' <summary>
''' Shows an employee's internal note, &lt;CommonAppDataPath&gt;/&lt;EmpName&gt;/&lt;DocName&gt;.rtf. With an
''' empty DocName it writes a new note under a name the user gives, which NewCreatedFileName
''' returns.
''' </summary>
Public Class FormNotes
    Public NewCreatedFileName As String = ""
    Private DocName As String
    Private Editable As Boolean
    Private EmpName As String

    Public Sub New(ByVal DocName As String, ByVal Editable As Boolean, ByVal EmpName As String)
        ' This call is required by the designer.
        InitializeComponent()
        Me.DocName = DocName
        Me.Editable = Editable
        Me.EmpName = EmpName
    End Sub

    Private Function NotePath(ByVal Name As String) As String
        Return Application.CommonAppDataPath & "/" & EmpName & "/" & Name & ".rtf"
    End Function

    Private Sub FormNotes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The name box shows only for a new note; a note opened to view cannot be saved.
            lblDocName.Visible = (DocName = "")
            txtDocName.Visible = (DocName = "")
            RichTextBoxNote.ReadOnly = Not Editable
            btnSave.Visible = Editable
            If DocName <> "" AndAlso File.Exists(NotePath(DocName)) Then
                RichTextBoxNote.LoadFile(NotePath(DocName), RichTextBoxStreamType.RichText)
            End If
            If DocName = "" Then ActiveControl = txtDocName
        Catch ex As Exception
            ReportError("FormNotes Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A new note needs a name that no note of this employee has yet.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Name As String = DocName
        Try
            If DocName = "" Then
                Name = Trim(txtDocName.Text)
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                If Name = "" Then
                    ToolTip1.Show("Please name the document", txtDocName)
                    Exit Sub
                End If
                If File.Exists(NotePath(Name)) Then
                    ToolTip1.Show("A document named " & Name & " already exists", txtDocName)
                    Exit Sub
                End If
            End If
            Directory.CreateDirectory(Application.CommonAppDataPath & "/" & EmpName)
            RichTextBoxNote.SaveFile(NotePath(Name), RichTextBoxStreamType.RichText)
            NewCreatedFileName = Name
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ReportError("FormNotes Save line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub txtDocName_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDocName.MouseMove
        ToolTip1.Hide(txtDocName)
    End Sub
End Class
