' Loads the default profile into the menu: row 1 of the profile table gives a default-profile ID,
' DefaultsBindingSource is filtered to that ID, and cells of gridDefault's first row fill the
' default fields. Those values are then pushed into the invoice, company, client and language
' controls before the invoice format is generated and fields are recalculated.
Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    Friend Shared oWorkbookClosed As Boolean = False

    Sub getAndSetDefaultValues()
        Try
            dtProfile = Me.ProfileTableAdapter.GetProfileID(1)
            Dim dv As Object = dtProfile.Rows(0).Item("defaultProfile")
            ' A DBNull or non-numeric defaultProfile makes this cast throw, skipping everything
            ' below and going to the outer alert.
            DefaultsBindingSource.Filter = "ID = " & CType(dv, Integer)

            ' Each guarded group stops at the first failing cell, so later fields in that group
            ' keep whatever they held before.
            Try
                defaultCurrency = gridDefault.Rows(0).Cells(14).Value
                defaultTax = gridDefault.Rows(0).Cells(1).Value
                defaultCompany = gridDefault.Rows(0).Cells(4).Value
                defaultClient = gridDefault.Rows(0).Cells(5).Value
                defaultNotes = gridDefault.Rows(0).Cells(11).Value
            Catch ex As Exception

            End Try
            Try
                defaultSalesReps = gridDefault.Rows(0).Cells(6).Value
                defaultPO = gridDefault.Rows(0).Cells(7).Value
                defaultRefNo = gridDefault.Rows(0).Cells(8).Value
                defaultShipCost = gridDefault.Rows(0).Cells(9).Value
                defaultDueDate = gridDefault.Rows(0).Cells(10).Value
                defaultClientID = gridDefault.Rows(0).Cells(16).Value
            Catch ex As Exception

            End Try
            OnOffAllInvoiceFields(defaultRefNo, defaultSalesReps, defaultPO, True, defaultDueDate, defaultClientID)
            cmbFieldName1.Text = defaultTax
            ' With the wizard's values chosen, its company and client replace the stored defaults.
            If useWizardValuesOverDefault = True Then
                defaultCompany = wizardCompany
                defaultClient = wizardClient
            End If

            cmbCompany.Text = defaultCompany
            cmbClients.Text = defaultClient
            Try
                ' If either cell can't be read, both languages fall back to index 1 and 0.
                defaultPriLang = gridDefault.Rows(0).Cells(2).Value
                defaultSecLang = gridDefault.Rows(0).Cells(3).Value
            Catch ex As Exception
                defaultPriLang = "1"
                defaultSecLang = "0"
            End Try

            ' A non-numeric language value throws here, so the invoice format is never generated.
            lstLanguagePri.SelectedIndex = CType(defaultPriLang, Integer)
            lstLanguageSec.SelectedIndex = CType(defaultSecLang, Integer)

            generateInvoiceFormat(True, cmbFieldName1)
            calculateFields(cmbFieldName1)

        Catch ex As Exception
            Dim frmAlrt As frmAlrtLbl = New frmAlrtLbl
            message.ErrorFlag = True
            message.ErrorMessage = ex.ToString()
            message.Show(frmAlrt.lblAlertText.Text, MessageBoxButtons.OK)

            frmAlrt = Nothing

        End Try
    End Sub

End Class
