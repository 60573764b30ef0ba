' Edits the rows of the Terms table through a binding source and a table adapter. The Add and
' Delete buttons only set the oEvent field. The Save click reads oEvent to pick the permission
' flag to check and the success message to show, and runs chkAuthorization, which can offer a
' login. It then pushes the changes with the adapter's Update, reloads the grid with
' resetDataToGrid, logs the attempt and clears oEvent, so the next save counts as an Edit.
Option Strict Off
Public Class frmLabels

    ''' <summary>
    ''' The save handler matches this text by substring ("Del", then "Add"), and it becomes the text
    ''' of the log entry; an empty value falls through to Edit.
    ''' </summary>
    Dim oEvent As String = "Edit"


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Returns True at once when the flag is set. Otherwise it asks Yes/No and returns False on No;
    ''' on Yes it returns the right that allowedFor gives for the form's oEvent text.
    ''' </summary>
    Public Function chkAuthorization(ByVal oAccessLevel As Boolean, ByVal msgToshow As String) As Boolean
        Dim boolReturn As Boolean = False
        Dim frmAlrtLbl As New frmAlrtLbl()
        If oAccessLevel = True Then
            boolReturn = True
        Else
            message.Show(msgToshow & vbCrLf & vbCrLf & frmAlrtLbl.lblAlrtTextLogin.Text, MessageBoxButtons.YesNo)
            If message.dialogResult = Windows.Forms.DialogResult.Yes Then
                Dim objLogin As New frmLogin()
                objLogin.ShowDialog()
                objLogin.Dispose()
                ' The login has just set the rights, so the one this save needs is read again.
                boolReturn = GlobalClass.allowedFor(oEvent)
            End If
        End If
        Return boolReturn
    End Function

    Private Sub btnSaveLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim sEvent = "Edit"
        Dim eAllowed As Boolean = GlobalVariables.oAllowEdit
        ' "Del" is tested first. For example, "Label Deleted" gives Delete with oAllowDelete, and
        ' "New Label Added" gives Add New with oAllowNew.
        If oEvent.Contains("Del") Then
            sEvent = "Delete"
            eAllowed = GlobalVariables.oAllowDelete
        ElseIf oEvent.Contains("Add") Then
            sEvent = "Add New"
            eAllowed = GlobalVariables.oAllowNew
        End If
        Dim frmAlrtLbl As New frmAlrtLbl()
        If Not chkAuthorization(eAllowed, frmAlrtLbl.lblAlrtTxtlabelDtlNotAuth.Text & sEvent & frmAlrtLbl.lblAlrtTxtLabelDetl.Text & vbCrLf & frmAlrtLbl.lblAlrtTxtLoginAsAdmin.Text) Then
            ' On refusal the pending edit is dropped and the table is refilled, so the grid shows
            ' the stored rows again.
            TermsBindingSource.CancelEdit()
            TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)
            Exit Sub
        End If
        If sEvent = "Add New" Then
            ' A new row whose English text already exists is cancelled, and oEvent is cleared, so
            ' this path writes no log entry.
            If GlobalClass.checkAvailablity(Me.TermsBindingSource, "English", txtEnglish.Text) = True Then
                message.Show(frmAlrtLbl.lblAlrtTxtAlreadyLabelName.Text, MessageBoxButtons.OK)
                txtEnglish.Focus()
                txtEnglish.SelectAll()
                Me.TermsBindingSource.CancelEdit()
                oEvent = ""
                Exit Sub
            End If
        End If
        '-------------------------
        Dim logResult = "Success"
        Try
            Me.Validate()
            Me.TermsBindingSource.EndEdit()
            Dim rowsaffected As Integer
            rowsaffected = Me.TermsTableAdapter.Update(Me.Excel_Billing_Software_DB1DataSet)
            ' A success message appears only when at least one row was written; zero rows still
            ' logs Success.
            If rowsaffected > 0 Then
                resetDataToGrid()
                If sEvent = "Add New" Then
                    message.Show(frmAlrtLbl.lblAlrtTxtLabelAddSucs.Text, MessageBoxButtons.OK)
                ElseIf sEvent = "Delete" Then
                    message.Show(frmAlrtLbl.lblAlrtTxtDeleteSucs.Text, MessageBoxButtons.OK)
                Else
                    message.Show(frmAlrtLbl.lblAlrtTxtSaveChanges.Text, MessageBoxButtons.OK)
                End If

            End If
        Catch ex As Exception
            ' On any failure the grid is reloaded, which drops the unsaved edit, and the full
            ' exception text is passed to the message box.
            logResult = "Failed"
            resetDataToGrid()
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString()
            message.Show(frmAlrtLbl.lblAlertText.Text, MessageBoxButtons.OK)

        End Try
        ' The entry stores today's date and the full timestamp, labelled with oEvent's text, which
        ' can be empty after an earlier save.
        GlobalClass.logEntry(oEvent & " - Lebels Module", CDate(FormatDateTime(Now(), DateFormat.ShortDate)), CDate(FormatDateTime(Now(), DateFormat.GeneralDate)), "NA", logResult, GlobalVariables.loggedInUser)
        oEvent = ""
        frmAlrtLbl = Nothing
    End Sub

    ''' <summary>
    ''' The position is saved, set to 0 for the Fill, then restored, so the same index is selected
    ''' again, not necessarily the same record.
    ''' </summary>
    Sub resetDataToGrid()
        Dim index As Integer
        index = Me.TermsBindingSource.Position
        Me.TermsBindingSource.Position = 0
        Me.TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)
        Me.TermsBindingSource.Position = index
    End Sub

    Private Sub btnSaveLabel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routes this button through the btnSave click handler.
        Me.btnSave.PerformClick()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        oEvent = "New Label Added"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        oEvent = "Label Deleted"
    End Sub

    Private Sub frmLabels_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Discards any edit that was never committed; errors here are ignored.
            TermsBindingSource.CancelEdit()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmLabels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TermsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Terms)
        ' After loading, the navigator is handed to GlobalClass.moveToNewRow.
        GlobalClass.moveToNewRow(bnLabel)
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub tlbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbEdit.Click
        txtEnglish.Focus()
        txtEnglish.SelectAll()
    End Sub



End Class
