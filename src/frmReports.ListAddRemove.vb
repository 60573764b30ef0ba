' Edits the list boxes and date ranges on the reports form. Source list boxes hold DataRowView
' rows, and the add-all and add-selected buttons copy each row's Name into a matching final list
' as a plain string, skipping names already there. Remove buttons, clear buttons and the shared
' Delete-key handler take entries back out. The payment list is filled another way: a modal
' frmDBAddToList dialog opens with its first three tab pages stripped, and listNames then reloads
' lstPayment. Duration combos hand their From/To picker pair to changeDuration, and each picker's
' ValueChanged reruns searchInvoice only while anyTime is True.
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Payment"

    Private Sub btnAddPay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPay.Click
        ' The shared field is reset before the dialog opens; the dialog gets no constructor
        ' argument, so this field is the only state prepared for it here.
        GlobalVariables.oNameToAdd = ""

        Dim frm As New frmDBAddToList
        With frm
            ' Each RemoveAt(0) shifts the remaining pages down, so three calls drop the first
            ' three pages; with pages A, B, C, D only D is left. TabPageCollection.RemoveAt throws
            ' if fewer than three pages exist.
            .tabLists.TabPages.RemoveAt(0)
            .tabLists.TabPages.RemoveAt(0)
            .tabLists.TabPages.RemoveAt(0)
            ' ShowDialog blocks until the dialog closes, so listNames below runs only after the
            ' user is done. A form shown modally is not disposed on close, hence the explicit
            ' Dispose.
            .ShowDialog()
            .Dispose()
        End With

        listNames(lstPayment)
    End Sub

    Private Sub cmbDurationPay_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDurationPay.SelectedIndexChanged
        ' If changeDuration changes dateFromPay or dateToPay, their ValueChanged handlers further
        ' down fire and may call searchInvoice.
        changeDuration(cmbDurationPay, dateFromPay, dateToPay)
    End Sub

#End Region

#Region "Company"

    Private Sub btnAddAllCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAllCompany.Click
        ' The source items are read as DataRowView, so the final list stores only the Name text
        ' and deduplicates by string; two rows both named "North" yield one entry.
        For Each drv As DataRowView In ListBoxCompany.Items
            If lstFinalCompany.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompany.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

    Private Sub btnAddSelectedCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddSelectedCompany.Click
        ' drv has no declared type, so it is Object and drv("Name") is resolved late; this
        ' compiles only with Option Strict Off, unlike the typed loops elsewhere in the file.
        For Each drv In ListBoxCompany.SelectedItems
            If lstFinalCompany.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompany.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

    Private Sub cmbDurationCompany_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDurationCompany.SelectedIndexChanged
        changeDuration(cmbDurationCompany, dateFromCompany, dateToCompany)
    End Sub

#End Region

    Private Sub btnAddAllCompanySales_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddAllCompanySales.Click
        ' Same copy-by-name rule as the company lists: each row's Name is added once and rows
        ' already present by name are skipped.
        For Each drv As DataRowView In lstCompanySales.Items
            If lstFinalCompanySales.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanySales.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

    Private Sub btnAddSelectedCompanySales_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddSelectedCompanySales.Click
        For Each drv As DataRowView In lstCompanySales.SelectedItems
            If lstFinalCompanySales.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanySales.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnDelAllCompanySales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelAllCompanySales.Click
        ' Only the final list is emptied; the source list lstCompanySales keeps its rows, so Add
        ' All can rebuild it.
        lstFinalCompanySales.Items.Clear()
    End Sub

    ''' <summary>
    ''' One handler serves eight list boxes, using sender to find which box received the key.
    ''' SelectedItem is the first selected entry, so with multi-selection each Delete press removes
    ''' one item.
    ''' </summary>
    Private Sub lstFinalCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstCustomer.KeyDown, lstPayment.KeyDown, lstFinalCompany.KeyDown, lstSalesRep.KeyDown, lstItems.KeyDown, lstFinalCompanySales.KeyDown, lstFinalCompanyCust.KeyDown, lstFinalCompanySR.KeyDown
        Dim b As ListBox = DirectCast(sender, ListBox)
        If e.KeyCode = Keys.Delete Then
            b.Items.Remove(b.SelectedItem)
        End If
    End Sub

    Private Sub btnAddAllCompanyCust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddAllCompanyCust.Click
        ' Customer companies follow the same rule: every row in lstCompanyCust contributes its
        ' Name once to lstFinalCompanyCust.
        For Each drv As DataRowView In lstCompanyCust.Items
            If lstFinalCompanyCust.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanyCust.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

    Private Sub btnAddAllCompanySR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddAllCompanySR.Click
        ' Sales-rep rows are copied by Name into lstFinalSR's counterpart list lstFinalCompanySR,
        ' with existing names skipped.
        For Each drv As DataRowView In lstCompanySR.Items
            If lstFinalCompanySR.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanySR.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstFinalCompanySales.Items.Remove(lstFinalCompanySales.SelectedItem)
    End Sub

    Private Sub dateFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateFrom.ValueChanged
        ' While anyTime is False, changing this picker does nothing here, so the search waits for
        ' some other trigger.
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

    Private Sub dateTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateTo.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

#Region "Add customer"

    Private Sub btnAddSelectedCompanyCust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddSelectedCompanyCust.Click
        ' Only the highlighted customer rows are copied, again skipping names already in the final
        ' list.
        For Each drv As DataRowView In lstCompanyCust.SelectedItems
            If lstFinalCompanyCust.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanyCust.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

#End Region

#Region "Sales Rep"

    Private Sub btnAddSelectedCompanySR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddSelectedCompanySR.Click
        ' Only the highlighted sales-rep rows are copied, with names already present in
        ' lstFinalCompanySR skipped.
        For Each drv As DataRowView In lstCompanySR.SelectedItems
            If lstFinalCompanySR.Items.Contains(drv("Name").ToString) = False Then
                lstFinalCompanySR.Items.Add(drv("Name").ToString)
            End If
        Next
    End Sub

#End Region

    Private Sub btnDelAllCompanyCust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelAllCompanyCust.Click
        lstFinalCompanyCust.Items.Clear()
    End Sub

    Private Sub btnDelAllCompanySR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelAllCompanySR.Click
        lstFinalCompanySR.Items.Clear()
    End Sub

#Region "Remove Customer"
    Private Sub btnRemoveCust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveCust.Click
        ' Removes the one entry given by SelectedItem; pressing Delete in lstCustomer does the
        ' same through the shared KeyDown handler.
        lstCustomer.Items.Remove(lstCustomer.SelectedItem)
    End Sub
    Private Sub btnClearCust_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearCust.Click
        ' Empties lstCustomer completely.
        lstCustomer.Items.Clear()
    End Sub
#End Region

#Region "Remove Sales Rep"
    Private Sub btnRemoveSR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveSR.Click
        ' Removes the first selected sales rep, matching the Delete-key behaviour for lstSalesRep.
        lstSalesRep.Items.Remove(lstSalesRep.SelectedItem)
    End Sub
    Private Sub btnClearSR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearSR.Click
        lstSalesRep.Items.Clear()
    End Sub
#End Region

#Region "Remove Items"
    Private Sub btnRemoveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveItem.Click
        ' Removes the first selected item entry from lstItems.
        lstItems.Items.Remove(lstItems.SelectedItem)
    End Sub
    Private Sub btnClearItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearItem.Click
        lstItems.Items.Clear()
    End Sub
#End Region

#Region "Remove Payment"
    Private Sub btnRemovePay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemovePay.Click
        ' Removes one payment name; the next Add Payment click reloads the whole list through
        ' listNames.
        lstPayment.Items.Remove(lstPayment.SelectedItem)
    End Sub
    Private Sub btnClearPay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearPay.Click
        lstPayment.Items.Clear()
    End Sub
#End Region

#Region "Remove Company"
    Private Sub btnCompanyClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCompanyClear.Click
        ' Company entries leave one at a time only through the Delete key; this button clears all
        ' of lstFinalCompany at once.
        lstFinalCompany.Items.Clear()
    End Sub
#End Region

    Private Sub dateFromCust_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateFromCust.ValueChanged
        ' The customer pickers follow the same rule: a new date triggers searchInvoice only while
        ' anyTime is True.
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub
    Private Sub dateToCust_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateToCust.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

    ''' <summary>
    ''' The sales-rep range is handled identically; both ends of the range call the same
    ''' searchInvoice.
    ''' </summary>
    Private Sub dateFromSR_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateFromSR.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub
    Private Sub dateToSR_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateToSR.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

    ''' <summary>
    ''' The item pickers behave like the others: searchInvoice reruns on each change only while
    ''' anyTime is True.
    ''' </summary>
    Private Sub dateFromItem_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateFromItem.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub
    Private Sub dateToItem_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateToItem.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

    ''' <summary>
    ''' A change made by changeDuration through cmbDurationPay also reaches this handler, not only a
    ''' change typed by the user.
    ''' </summary>
    Private Sub dateFromPay_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateFromPay.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub
    Private Sub dateToPay_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateToPay.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

    ''' <summary>
    ''' The company pickers can likewise be moved by changeDuration from cmbDurationCompany, and
    ''' each move reruns searchInvoice while anyTime is True.
    ''' </summary>
    Private Sub dateFromCompany_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateFromCompany.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub
    Private Sub dateToCompany_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dateToCompany.ValueChanged
        If anyTime = True Then
            searchInvoice()
        End If
    End Sub

End Class
