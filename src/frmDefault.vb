' Loads the billing database's clients, company, fields, currency, profile and defaults tables
' into one dataset, and edits the Defaults row through bound controls. Saving runs Validate,
' EndEdit and a dataset-wide UpdateAll, then reloads Defaults and writes the chosen default
' profile into the Profile table. The form's Save button clicks Set, and Set clicks the toolbar
' Save, so every save path runs the same steps in the same order.
Imports System.Data.OleDb
Public Class frmDefault

    Private Sub frmDefault_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
        Me.CompanyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Company)
        Me.FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)
        Me.CurrencyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Currency)
        Me.ProfileTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Profile)
        Me.DefaultsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Defaults)
        GlobalClass.moveToNewRow(bnProfile)
        ' A new profile starts from the values the Add button seeds, as its lists and check boxes
        ' can't show DBNull.
        With Me.Excel_Billing_Software_DB1DataSet.Defaults
            .primaryLanguageIDColumn.DefaultValue = "1"
            .secondaryLanguageIDColumn.DefaultValue = "0"
            For Each column As DataColumn In {.salesRepColumn, .dueDaysColumn, .clientIDColumn, .poNoColumn, .refNoColumn, .shipCostColumn}
                column.DefaultValue = False
            Next
        End With

        With Me
            ' When no Defaults row exists, add one and seed its controls.
            If .DefaultsBindingSource.Count = 0 Then
                ' The controls set below edit the row AddNew just created. Nothing reaches the
                ' database until Save calls UpdateAll.
                .DefaultsBindingSource.AddNew()
                .lstLanguagePri.SelectedIndex = "1"
                .lstLanguageSec.SelectedIndex = "0"
                .cmbTemplate.Text = "Template 3 - [Size : A5, Orientation : Portrait]"
                .txtNotes.Text = "E.&.O.E."
                .chkInvoiceDueDate.Checked = True
                .chkPO.Checked = True
                .chkRefNo.Checked = True
                .chkSalesRep.Checked = True
                .chkShipCost.Checked = True
            End If
        End With

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub tlbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSave.Click

        Try
            ' Validate pushes the focused control's value into its bound row, and EndEdit commits
            ' the pending row, so UpdateAll sees the last edit instead of dropping it.
            Me.Validate()
            Me.DefaultsBindingSource.EndEdit()
            ' UpdateAll returns the number of rows written and raises an exception on failure,
            ' which the Catch block handles.
            Dim affectedRows As Integer = Me.TableAdapterManager.UpdateAll(Me.Excel_Billing_Software_DB1DataSet)

            If affectedRows >= 0 Then

                resetDataToGrid()
                setAsDefault()

                Dim _alertmsg As New frmAlrtLbl()
                message.Show(_alertmsg.lblAlrtTxtSetDfltValue.Text, MessageBoxButtons.OK)

            End If

        Catch ex As Exception

            ' Defaults is reloaded from the database even when the save fails.
            Dim _alertmsg As New frmAlrtLbl()
            message.Show(_alertmsg.lblAlrtTxtErrOnDfltValue.Text, MessageBoxButtons.OK)
            resetDataToGrid()
        End Try

    End Sub

    Sub resetDataToGrid()

        ' This is a row index, not an ID. It is restored after the refill, so position 2 points
        ' again at the third row.
        Dim currentID As Integer = Me.DefaultsBindingSource.Position
        Me.DefaultsBindingSource.Position = 0
        Me.DefaultsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Defaults)
        Me.DefaultsBindingSource.Position = currentID
    End Sub

    Private Sub tlbSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbSet.Click
        ' Set adds no steps of its own and simply runs the toolbar Save.
        tlbSave.PerformClick()
    End Sub

    Sub setAsDefault()

        ' CInt throws on empty or non-numeric text. This method runs inside tlbSave's Try, so that
        ' error shows the save-error alert.
        GlobalVariables.defaultProfileID = CInt(txtDefaultProfile.Text)

        ' A blank current ID falls back to 1.
        If txtCurrentID.Text = "" Then
            txtCurrentID.Text = 1
        End If

        ' Arguments go in parameter order: the new default profile ID, the constant 1, then the
        ' current ID text.
        ProfileTableAdapter.Update(GlobalVariables.defaultProfileID, 1, txtCurrentID.Text)
        ' Refilled so that the next choice is matched against the value now stored.
        ProfileTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Profile)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        tlbSet.PerformClick()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Add resets both language lists and clears all six check boxes, including chkClientID, which
    ''' Load never sets.
    ''' </summary>
    Private Sub tlbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbAdd.Click

        lstLanguagePri.SelectedIndex = 1
        lstLanguageSec.SelectedIndex = 0
        chkSalesRep.Checked = False
        chkInvoiceDueDate.Checked = False
        chkClientID.Checked = False
        chkPO.Checked = False
        chkRefNo.Checked = False
        chkShipCost.Checked = False
    End Sub

End Class
