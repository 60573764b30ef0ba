' Runs a three-step invoice wizard whose company and client lists are bound to binding sources on
' Globals.sheetTemplate3. The Next and Back buttons keep the current step in their Tag values and
' bring the matching group box to the front. Finishing copies the control values into shared
' wizard variables and then closes the form. Toolbar buttons open the company and client forms
' modally.
Imports System.Windows.Forms

Public Class frmWizard

    Private Sub frmWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        ' Reset so that closing the wizard without finishing leaves loadWizardValues False,
        ' because only the step-3 branch sets it True.
        loadWizardValues = False
        With Globals.sheetTemplate3
            cmbCompany.DataSource = .CompanyBindingSource
            cmbCompany.DisplayMember = "Name"
            cmbClient.DataSource = .ClientsBindingSource
            cmbClient.DisplayMember = "Name"
        End With


    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' btnNext.Tag holds the current step (1, 2 or 3) and chooses the group box to show; at
        ' step 3 the button acts as Finish.
        If btnNext.Tag = 1 Then
            grpStep2.BringToFront()
            btnNext.Tag = 2
            btnPrev.Enabled = True
        ElseIf btnNext.Tag = 2 Then
            grpStep3.BringToFront()
            btnNext.Tag = 3
            btnPrev.Enabled = True
            btnPrev.Tag = 2
            btnNext.Text = lblFinish.Text
        ElseIf btnNext.Tag = 3 Then
            Dim wzDate As Date = dateInvoice.Value
            ' The date is stored as text through Date.ToString, so its format follows the current
            ' culture.
            wizardInvoiceDate = wzDate.ToString
            wizardSalesReps = cmbSalesRep.Text
            wizardShipCharge = txtShipCost.Text
            wizardReferenceNo = cmbRef.Text
            wizardOrderNo = cmbPO.Text
            loadWizardValues = True
            wizardClient = cmbClient.Text
            wizardCompany = cmbCompany.Text
            useWizardValuesOverDefault = CheckBox1.Checked
            If chkWizardStartup.Checked Then
                showWizardAtStartup = 1
            Else
                showWizardAtStartup = 0
            End If
            Me.Close()
        End If

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' A frmAlrtLbl is created only to read its label text for the Next caption.
        Dim lbl As New frmAlrtLbl
        ' btnPrev.Tag names the step to return to: 2 from step 3, after which it becomes 1 so the
        ' next Back reaches step 1.
        If btnPrev.Tag = 1 Then
            grpStep1.BringToFront()
            btnNext.Tag = 1
            btnPrev.Enabled = False
            btnNext.Text = lbl.lblAlrtTxtNext.Text
        ElseIf btnPrev.Tag = 2 Then
            grpStep2.BringToFront()
            btnNext.Tag = 2
            btnPrev.Enabled = True
            btnPrev.Tag = 1
            btnNext.Text = lbl.lblAlrtTxtNext.Text
        End If
        
    End Sub

    Private Sub tlbCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbCompany.Click
        Dim frm As New frmCompany
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim frm As New frmClients
        frm.ShowDialog()
        frm.Dispose()
    End Sub

End Class
