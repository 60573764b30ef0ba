''' <summary>
''' Collects the shipment and payment details for one invoice, keeps the balance due current while
''' amounts are typed, and on save hands the results to the rest of the program through
''' GlobalVariables. Loading fills four dataset tables and stores the shown shipment charge in
''' shipInitial. saveShipmentDetail uses shipInitial to fold a new or changed charge into the total
''' once. Save runs the shipment step and then the payment step, and closes only when both return
''' True. A refused check shows a label's text from a new frmAlrtLbl, while an unexpected error
''' opens frmErrorLog and marks the payment "Pending" or the shipment "NA".
''' </summary>
Public Class frmPayment

#Region "Calculate Balance DueS"

    ''' <summary>
    ''' Writes total minus paid, rounded to two places, into txtBalanceDue. For example, a total of
    ''' 150 and a paid amount of 100.456 give 49.544, which is shown as 49.54.
    ''' </summary>
    Public Sub calculateBalanceDues()
        Dim paid_Amt As Double = 0
        Dim ttl_Amt As Double
        Dim bal_Due As Double = 0
        Try
            ' An empty or non-numeric total throws here and goes straight to the Catch.
            ttl_Amt = CDbl(Me.txtTotalPayment.Text)

            bal_Due = 0

            If Me.txtPaidAmount.Text.Length > 0 Then
                ' The IsNumeric guard turns non-numeric paid text into zero instead of an
                ' exception, so it reaches the zero alert below.
                If IsNumeric(Me.txtPaidAmount.Text) Then
                    paid_Amt = CDbl(Me.txtPaidAmount.Text)

                End If
            End If

            ' An empty, zero or non-numeric paid amount raises the alert and leaves the balance box
            ' unchanged.
            If paid_Amt = 0 Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtPaidAmount.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                Exit Sub
            End If

            ' FormatNumber rounds to two decimals as text, and CDbl turns that text back into a
            ' Double.
            bal_Due = CDbl(FormatNumber(ttl_Amt - paid_Amt, 2))

            Me.txtBalanceDue.Text = bal_Due

        Catch ex As Exception
            ' A total that cannot convert to a number ends here, and the balance stays unchanged.
            Dim frmAlrt As New frmAlrtLbl
            message.Show(frmAlrt.lblAlrtTxtAmountCrctly.Text, MessageBoxButtons.OK)
            frmAlrt = Nothing
        End Try
    End Sub

#End Region

#Region "Save Payment Detail"

    ''' <summary>
    ''' Validates the payment mode and amount, then builds a one-row payment table in the globals.
    ''' False means a check refused, and the alert asks for the missing detail.
    ''' </summary>
    Public Function savePaymentDetail() As Boolean
        ' i becomes 1 only after the row is added, and after the Try it picks which branch writes
        ' the globals.
        Dim i As Integer = 0
        Dim eMsg As String = ""
        Dim oMark As String = Me.txtPaymentMode.Text
        Dim paid_Amt As Double = 0
        Dim amt_Due As Double = 0
        Try

            ' If the total does not convert, control jumps to the outer Catch and sets eMsg. The
            ' payment is then marked "Pending", the error dialog opens, and the function still
            ' returns True.
            Dim ttl_Amt As Double = CDbl(Me.txtTotalPayment.Text)

            If oMark = "" Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtSlectPayment.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                ' Exit Function returns the Boolean default of False, so btnSave leaves the dialog
                ' open.
                Exit Function
            End If

            If Me.txtPaidAmount.Text.Length > 0 Then
                If IsNumeric(Me.txtPaidAmount.Text) Then
                    paid_Amt = CDbl(Me.txtPaidAmount.Text)

                End If
            End If

            If paid_Amt = 0 Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtPaidAmount.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                Exit Function
            End If

            ' This uses the same rounding as calculateBalanceDues, and the box is rewritten so
            ' that the row's BalanceDue value is read back from it.
            amt_Due = CDbl(FormatNumber(ttl_Amt - paid_Amt, 2))

            Me.txtBalanceDue.Text = amt_Due

            ' A new table is built on each call, so a repeated save replaces the earlier row
            ' instead of adding a second one.
            GlobalVariables.oPaymentDT = GetPaymentTable()


            Try

                ' The arguments follow the column order of GetPaymentTable. If CDate fails on the
                ' invoice date, only the inner Catch runs.
                GlobalVariables.oPaymentDT.Rows.Add(Me.txtInvoiceID.Text, _
                                                        FormatDateTime(CDate(Me.txtInvoiceDate.Text), _
                                                                       DateFormat.ShortDate), _
                                                        ttl_Amt, _
                                                        oMark, _
                                                        FormatDateTime(Me.txtPaymentDate.Value, DateFormat.ShortDate), _
                                                        paid_Amt, _
                                                        CDbl(Me.txtBalanceDue.Text), _
                                                        Me.txtNotes.Text, _
                                                        Me.txtClientCompany.Text)
                i = 1
            Catch ex As Exception
                ' eMsg stays empty on this path, so no error dialog appears and the payment is
                ' just marked "Pending".
                i = 0
            End Try

        Catch ex As Exception
            eMsg = ex.ToString
        End Try

        If i > 0 Then
            GlobalVariables.oPaymentMark = oMark
            GlobalVariables.paidAmount = paid_Amt
            GlobalVariables.oPaymentDate = Me.txtPaymentDate.Value
            GlobalVariables.balanceDue = CDbl(Me.txtBalanceDue.Text)
        Else
            GlobalVariables.oPaymentMark = "Pending"
            If eMsg <> "" Then
                Dim frmError As New frmErrorLog
                frmError.lblError.Text = "There is some error in marking Payment!"
                frmError.txtError.Text = "Error in Marking Payment. However you can do it later!" & vbCrLf & "------------------" & vbCrLf & eMsg
                frmError.ShowDialog()
            End If
        End If
        ' This returns True even after an error, so the form closes with the payment left as
        ' "Pending".
        Return True
    End Function

#End Region

#Region "Save Shipment Detail"

    ''' <summary>
    ''' Validates the shipment fields, adjusts the invoice total for the charge, then builds a
    ''' one-row shipment table in the globals. False means a check refused, and the alert asks for
    ''' the missing detail.
    ''' </summary>
    Public Function saveShipmentDetail() As Boolean
        Dim i As Integer = 0
        Dim eMsg As String = ""
        Dim shipMark As String = Me.txtShipmentMode.Text
        Dim shipCharge As Double
        Dim ttl_Payment As Double
        Try
            ' Writing "0" here also raises TextChanged, which runs calculateBalanceDues.
            If Me.txtShipmentCharge.Text.Length = 0 Then
                Me.txtShipmentCharge.Text = "0"
            End If

            shipCharge = CDbl(Me.txtShipmentCharge.Text)
            ttl_Payment = CDbl(Me.txtTotalPayment.Text)

            ' This status returns True before any check, and the shipment table and mark keep
            ' whatever they held before.
            If Me.txtShipStatus.Text = "Shipment Not Applicable" Then
                Return True
            End If

            If Me.txtShipStatus.Text = "" Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtShipmentStats.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                Exit Function
            End If
            If shipMark = "" Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtSlctShipmntMod.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                Exit Function
            End If

            If Me.txtShipmentAddress.Text.Length = 0 Then
                Dim frmAlrt As New frmAlrtLbl
                message.Show(frmAlrt.lblAlrtTxtSlctShipAdd.Text, MessageBoxButtons.OK)
                frmAlrt = Nothing
                Exit Function
            End If

            ' With no charge entered and none loaded, the cost is asked for. A cost given is added
            ' to the total, and the whole total becomes the paid amount.
            If shipCharge = 0 And shipInitial = 0 Then

                ' If the box is cancelled or gets non-numeric text, CDbl throws and the catch
                ' below sets the charge to zero, so nothing is added.
                Dim dInput As String = InputBox("Please enter shipment cost", "Shipment Charge", "0")

                Try

                    shipCharge = CDbl(dInput)
                Catch ex As Exception
                    shipCharge = 0
                End Try

                ' For example, a total of 200 and an entered cost of 15 make the total and the
                ' paid amount 215. Each text change also runs calculateBalanceDues.
                If Not shipCharge = 0 Then
                    Me.txtTotalPayment.Text = CDbl(Me.txtTotalPayment.Text) + shipCharge
                    Me.txtPaidAmount.Text = Me.txtTotalPayment.Text
                    Me.txtShipmentCharge.Text = shipCharge
                End If

            Else

                ' The old charge is taken out before the new one is added. For example, with a
                ' total of 110, shipInitial 10 and a new charge of 25, the result is 125, shown as
                ' "125.00" and copied to the paid amount.
                If Not shipCharge = shipInitial Then

                    Me.txtTotalPayment.Text = CDbl(Me.txtTotalPayment.Text) - shipInitial + shipCharge

                    Me.txtTotalPayment.Text = FormatNumber(Me.txtTotalPayment.Text, 2)
                    Me.txtPaidAmount.Text = Me.txtTotalPayment.Text
                End If

            End If
            ' The charge is now in the total, so a save tried again after a refused payment
            ' check does not add it twice.
            shipInitial = shipCharge

            GlobalVariables.oShipCharge = shipCharge

            ' A new table is built on each call, just as for payments, so retries do not pile up
            ' rows.
            GlobalVariables.oShipmentDT = GetShipmentTable()


            Try

                GlobalVariables.oShipmentDT.Rows.Add(Me.txtInvoiceID.Text, _
                                                        shipMark, _
                                                        FormatDateTime(Me.txtShipmentDate.Value, DateFormat.ShortDate), _
                                                        shipCharge, _
                                                        Me.txtShipmentAddress.Text, _
                                                        Me.txtBillingAddress.Text, _
                                                        Me.txtAWB.Text, _
                                                        Me.txtShipStatus.Text)
                i = 1
            Catch ex As Exception
                ' As in the payment step, this path leaves eMsg empty, so the shipment is marked
                ' "NA" with no error dialog.
                i = 0
            End Try

        Catch ex As Exception
            eMsg = ex.ToString
        End Try

        If i > 0 Then
            GlobalVariables.oShipmentMark = shipMark
            GlobalVariables.oShipCharge = shipCharge
        Else
            GlobalVariables.oShipmentMark = "NA"
            If eMsg <> "" Then
                Dim frmError As New frmErrorLog
                frmError.lblError.Text = "There is some error in marking shipment!"
                frmError.txtError.Text = "Error in Marking Shipment. However you can do it later!" & vbCrLf & "------------------" & vbCrLf & eMsg
                frmError.ShowDialog()
            End If
        End If
        ' Errors still return True here, so the save goes on to savePaymentDetail.
        Return True
    End Function

#End Region

#Region "Get Data Table Structure"

    ''' <summary>
    ''' Returns an empty schema whose column order must match the argument order of Rows.Add in
    ''' saveShipmentDetail.
    ''' </summary>
    Public Function GetShipmentTable() As DataTable

        ' Create new DataTable.
        Dim table As New DataTable

        ' Add the typed columns.
        table.Columns.Add("InvoiceID", GetType(String))
        table.Columns.Add("ShipmentType", GetType(String))
        table.Columns.Add("ShipmentDate", GetType(DateTime))
        table.Columns.Add("ShippingCharge", GetType(Double))
        table.Columns.Add("ShippingAddress", GetType(String))
        table.Columns.Add("BillingAddress", GetType(String))
        table.Columns.Add("AWBNo", GetType(String))
        table.Columns.Add("ShipmentStatus", GetType(String))
        Return table
    End Function

    ''' <summary>
    ''' Returns an empty schema whose column order must match the argument order of Rows.Add in
    ''' savePaymentDetail.
    ''' </summary>
    Public Function GetPaymentTable() As DataTable

        ' Create new DataTable.
        Dim table As New DataTable

        ' Add the typed columns.
        table.Columns.Add("InvoiceID", GetType(String))
        table.Columns.Add("InvoiceDate", GetType(DateTime))
        table.Columns.Add("TotalPayment", GetType(Double))
        table.Columns.Add("PaymentMode", GetType(String))
        table.Columns.Add("PaymentDate", GetType(DateTime))
        table.Columns.Add("PaidAmount", GetType(Double))
        table.Columns.Add("BalanceDue", GetType(Double))
        table.Columns.Add("Notes", GetType(String))
        table.Columns.Add("ClientName", GetType(String))

        Return table
    End Function

#End Region

#Region "Button Events"

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Shipment is saved first because it can rewrite the total and paid amount, which
        ' savePaymentDetail then reads.
        ' A refused check keeps the dialog open, so that the detail asked for can be given.
        If saveShipmentDetail() AndAlso savePaymentDetail() Then Me.Close()
    End Sub

#End Region

#Region "Form Load"

    ''' <summary>
    ''' Holds the shipment charge that is counted as already part of the total. It is set at load
    ''' and updated after each charge is folded in, and saveShipmentDetail subtracts it before
    ''' adding a new charge.
    ''' </summary>
    Dim shipInitial As Double
    Private Sub frmPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These fill the dataset tables that back the form's bound controls before the charge box
        ' is read.
        Me.InvoiceShipmentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceShipment)
        Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)

        ' The loaded charge becomes the baseline, so an unchanged charge does not alter the total
        ' on save.
        shipInitial = CDbl(Me.txtShipmentCharge.Text)
    End Sub

    ''' <summary>
    ''' This also runs on charge edits, and on every text change, including ones made by code.
    ''' </summary>
    Private Sub txtPaidAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaidAmount.TextChanged, txtShipmentCharge.TextChanged
        calculateBalanceDues()
    End Sub

    Private Sub txtShipStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShipStatus.SelectedIndexChanged
        ' Choosing the first status entry fills the AWB box with "NA".
        If Me.txtShipStatus.SelectedIndex = 0 Then
            Me.txtAWB.Text = "NA"
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This closes without saving, so the globals keep their previous values.
        Me.Close()
    End Sub

#End Region

End Class
