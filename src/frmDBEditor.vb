''' <summary>
''' Adds or edits one invoice detail (a payment, an item line, an extra field or a shipment) in a
''' dialog whose controls are bound to the typed dataset. Edits are chosen by
''' GlobalVariables.editRequest and additions by the form's caption, so the caller must set one of
''' these before showing the form. calculateValue, calculateBalanceDues and the item branch of Save
''' fill the derived boxes. Save then inserts the record through TableAdapterManager, reports the
''' outcome in shared GlobalVariables flags and writes an entry through GlobalClass.logEntry. The
''' KeyPress handlers keep the money and quantity boxes to digits and a decimal point.
''' </summary>
Public Class frmDBEditor

    ''' <summary>
    ''' bs is left in its initialisation: callers chain it to one of frmInvoice's sources, and
    ''' Mono's BindingSource would pass its own empty filter on to that source, dropping the
    ''' invoice filter. bs itself is not used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        CType(bs, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    ''' <summary>
    ''' The edit modes are checked first, on editRequest, and the add modes second, on the caption,
    ''' so an edit request wins over any caption. Each add branch inserts at most one row.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        ' Set before any check, so it stays True even when a validation below fails and the dialog
        ' closes without inserting anything.
        GlobalVariables.oSaveDBEditor = True

        If GlobalVariables.editRequest = "Edit Payment" Then
            ' Only refreshes txtPayBalanceDue for the bound row. Clearing editRequest afterwards
            ' keeps a later save from taking this branch again.
            calculateBalanceDues()
            GlobalVariables.editRequest = ""
        ElseIf GlobalVariables.editRequest = "Edit Item" Then
            Dim Qty As Double
            Dim price As Double
            Dim result As Double
            ' The text boxes convert implicitly; for example, quantity 3 at 12.5 gives 37.50. The
            ' result goes into txtItemAmount and is written to its bound row at once: Mono's
            ' binding writes a box only when the user leaves it. A box that is empty or holds two
            ' points is asked for again, with the editor left open.
            Try
                Qty = txtItemQty.Text
                price = txtItemUnitPrice.Text
            Catch ex As Exception
                Dim frmAlrtLbl As New frmAlrtLbl
                message.Show(frmAlrtLbl.lblAlrtTxtEnterNumValu.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
                Exit Sub
            End Try
            result = 0
            result = price * Qty
            txtItemAmount.Text = FormatNumber(result, 2)
            txtItemAmount.DataBindings("Text").WriteValue()
        ElseIf Me.Text = "Add Payment" Then

            Dim paid As Double
            Dim total As Double
            Dim data As Integer
            Dim balance As Double

            paid = 0
            total = txtPayTotal.Text
            data = 0
            balance = 0

            Dim strError As String
            strError = ""

            ' Checks run in order, payment mode first and paid amount second. Each failure shows
            ' its alert and jumps to SaveFinish, which skips both the insert and the log entry.
            If txtPayMode.Text = "" Then
                Dim frmAlrtLbl As New frmAlrtLbl
                message.Show(frmAlrtLbl.lblAlrtTxtSlectPayment.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
                GoTo SaveFinish
            End If

            Dim operationResult As String
            operationResult = "Success"

            ' An empty or non-numeric paid amount leaves paid at 0, which the next check refuses.
            If txtPaidAmount.Text.Length > 0 Then
                If IsNumeric(txtPaidAmount.Text) Then
                    paid = txtPaidAmount.Text
                End If
            End If

            If paid = 0 Then
                Dim frmAlrtLbl As New frmAlrtLbl
                message.Show(frmAlrtLbl.lblAlrtTxtPaidAmount.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
                GoTo SaveFinish
            End If


            ' For example, a total of 100 and a paid amount of 40 give 60. A paid amount above the
            ' total is not refused: 100 and 120 give -20.
            balance = total - paid
            ' FormatNumber returns text rounded to two places, which converts back into the
            ' Double, so 66.667 is stored as 66.67.
            balance = FormatNumber(balance, 2)

            Try
                ' A typed adapter's Insert returns the number of rows it added. Any exception is
                ' kept as text so it can be shown below instead of ending the handler.
                data = Me.TableAdapterManager.InvoicePaymentTableAdapter.Insert(txtPayInvoiceID.Text, dateInvoice.Value, total, txtPayMode.Text, txtPayDate.Value, paid, balance, txtPayNotes.Text, txtClientName.Text)
            Catch ex As Exception
                strError = ex.ToString
            End Try

            ' The payment mark is the chosen mode on success and "Pending" otherwise. The error
            ' dialog appears only when an exception was caught, so an insert that adds no rows
            ' fails without showing it.
            If data > 0 Then
                GlobalVariables.oPaymentMark = txtPayMode.Text
            Else
                operationResult = "Failed"
                GlobalVariables.oPaymentMark = "Pending"
                If Not strError = "" Then
                    Dim errorMsg As New frmErrorLog
                    errorMsg.lblError.Text = "There is some error in marking Payment!"
                    errorMsg.txtError.Text = "Error in Marking Payment. However you can do it later!" + vbCrLf + "------------------" + vbCrLf + strError
                    errorMsg.ShowDialog()
                End If
            End If


            ' Logged for both success and failure, but never for a check that jumped to
            ' SaveFinish.
            GlobalClass.logEntry("Payment Mode (" + txtPayMode.Text + ") Detail is added in Existing Invoice", Date.Now.ToShortDateString, Date.Now, txtPayInvoiceID.Text, operationResult, GlobalVariables.loggedInUser)
        ElseIf Me.Text = "Add Field" Then
            Dim data As Integer
            data = 0
            Dim fieldType As String
            Dim strError As String
            strError = ""

            fieldType = txtFieldName.Text
            Dim rate As Double
            Dim subtotal As Double
            Dim result As Double

            rate = 0
            subtotal = 0
            result = 0
            ' The rate and subtotal conversions sit inside the Try. An empty or non-numeric value
            ' therefore lands in the Catch and is reported as a failed insert with the error
            ' dialog, not as an alert.
            Try
                rate = txtFieldRate.Text
                subtotal = txtFieldSubTotal.Text
                If txtFieldName.Text = "" Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtSlctFieldName.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If txtFieldPlus.Text = "" Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtSlctFieldPlsMins.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If txtFieldFix.Text = "" Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtSlctFieldASFix.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                ' Run after the name, plus/minus and fix selections are checked. A rate that
                ' converts to 0 is refused with its own alert.
                If rate = 0 Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtFieldRate.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If txtFieldRate.Text.Length = 0 Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtFieldRatFix.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If
                ' The stored value is whatever calculateValue last put in txtFieldValue, converted
                ' with CDbl. It is not recomputed here.
                data = Me.TableAdapterManager.InvoiceFieldsTableAdapter.Insert(txtFieldInvoiceID.Text, txtFieldName.Text, txtFieldFix.Text, txtFieldPlus.Text, rate, CDbl(txtFieldValue.Text))
            Catch ex As Exception
                strError = ex.ToString
            End Try

            Dim operationResult As String
            ' Unlike the payment and shipment branches, no shared mark is set. Only the log entry
            ' records the outcome.
            If data > 0 Then
                operationResult = "Success"
            Else
                operationResult = "Failed"
                If Not strError = "" Then
                    Dim errorMsg As New frmErrorLog
                    errorMsg.lblError.Text = "There is some error in adding the field!"
                    errorMsg.txtError.Text = "Error in Adding Field. However you can do it later!" + vbCrLf + "------------------" + vbCrLf + strError
                    errorMsg.ShowDialog()
                End If
            End If

            GlobalClass.logEntry("A Field (" + txtFieldName.Text + ") Detail is added in Existing Invoice", Date.Now.ToShortDateString, Date.Now, txtFieldInvoiceID.Text, operationResult, GlobalVariables.loggedInUser)
        ElseIf Me.Text = "Add Shipment" Then

            Dim data As Integer
            data = 0
            Dim strError As String
            strError = ""

            Dim ship As String
            Dim charge As Double
            Dim result As Double

            ship = txtShipMode.Text
            charge = 0
            result = 0

            Try
                ' The charge is converted inside the Try, so an empty charge lands in the Catch
                ' and the branch ends as Failed with the mark "NA".
                charge = txtShipCharge.Text
                ' "Shipment Not Applicable" closes the dialog with no insert, no log entry and no
                ' change to oShipmentMark.
                If txtShipStatus.Text = "Shipment Not Applicable" Then
                    GoTo SaveFinish
                ElseIf txtShipStatus.Text = "" Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtShipmentStats.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If ship = "" Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtSlctShipmntMod.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If txtShipAddress.Text.Length = 0 Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtSlctShipAdd.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If

                If charge = 0 Then
                    Dim frmAlrtLbl As New frmAlrtLbl
                    message.Show(frmAlrtLbl.lblAlrtTxtShipCharg.Text, MessageBoxButtons.OK)
                    frmAlrtLbl = Nothing
                    GoTo SaveFinish
                End If
                ' The ship date is passed as a short-date string, formatted by the current
                ' culture, rather than as a date.
                data = Me.TableAdapterManager.InvoiceShipmentTableAdapter.Insert(txtShipInvoiceID.Text, ship, FormatDateTime(txtShipDate.Value, DateFormat.ShortDate), charge, txtShipAddress.Text, txtBillingAddress.Text, txtShipAWB.Text, txtShipStatus.Text)
            Catch ex As Exception
                strError = ex.ToString
            End Try

            Dim operationResult As String

            ' The shipment mark takes the chosen mode on success and "NA" on failure.
            If data > 0 Then
                GlobalVariables.oShipmentMark = ship
                operationResult = "Success"
            Else
                operationResult = "Failed"
                GlobalVariables.oShipmentMark = "NA"
                If Not strError = "" Then
                    Dim errorMsg As New frmErrorLog
                    errorMsg.lblError.Text = "There is some error in marking shipment!"
                    errorMsg.txtError.Text = "Error in Marking Shipment. However you can do it later!" + vbCrLf + "------------------" + vbCrLf + strError
                    errorMsg.ShowDialog()
                End If
            End If

            ' Written for both outcomes. Every validation jump above skips it.
            GlobalClass.logEntry("A Shipment Mode (" + ship + ") Detail is added in Existing Invoice", Date.Now.ToShortDateString, Date.Now, txtShipInvoiceID.Text, operationResult, GlobalVariables.loggedInUser)

        End If
' Every branch but a refused item quantity or price, including the other validation failures,
' ends by closing the dialog. A bound box left holding text its column can't take keeps it open.
SaveFinish:
        Me.Close()


    End Sub

    ''' <summary>
    ''' Fills txtFieldValue from the subtotal, rate and fix selection. It runs on load, on each rate
    ''' change and when the fix or plus/minus choice is committed. The plus/minus choice itself does
    ''' not change the result.
    ''' </summary>
    Public Sub calculateValue()

        Try
            ' With no subtotal, the box keeps its current value.
            If txtFieldSubTotal.Text = "" Then
                Exit Sub
            ElseIf txtFieldFix.Text = "%" Then
                ' A percentage is taken of the subtotal. For example, a subtotal of 200 at rate 5
                ' gives 200 * 0.05 = "10.00".
                txtFieldValue.Text = FormatNumber((CDbl(txtFieldSubTotal.Text) * (CDbl(txtFieldRate.Text) / 100)), 2)
            Else
                ' Any other fix choice copies the rate text as typed, so "15" stays "15" without
                ' two-place formatting.
                txtFieldValue.Text = txtFieldRate.Text
            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This only fills txtPayBalanceDue; nothing is written to the database here. A non-numeric
    ''' paid amount leaves paid at 0 and shows the paid amount alert; a non-numeric total lands in
    ''' the Catch and shows the amount alert.
    ''' </summary>
    Public Sub calculateBalanceDues()
        Dim paid As Double
        Dim total As Double
        Dim balance As Double

        Try
            paid = 0
            total = txtPayTotal.Text
            balance = 0

            If txtPaidAmount.Text.Length > 0 Then
                If IsNumeric(txtPaidAmount.Text) Then
                    paid = txtPaidAmount.Text
                End If
            End If

            If paid = 0 Then
                Dim frmAlrtLbl As New frmAlrtLbl
                message.Show(frmAlrtLbl.lblAlrtTxtPaidAmount.Text, MessageBoxButtons.OK)
                frmAlrtLbl = Nothing
                Exit Sub
            End If


            ' For example, a total of 250 and a paid amount of 100 show "150.00".
            balance = total - paid
            txtPayBalanceDue.Text = FormatNumber(balance, 2)

        Catch ex As Exception
            Dim frmAlrtLbl As New frmAlrtLbl
            message.Show(frmAlrtLbl.lblAlrtTxtAmountCrctly.Text, MessageBoxButtons.OK)
            frmAlrtLbl = Nothing
        End Try


    End Sub
    ''' <summary>
    ''' Payments are always loaded for the bound controls. The lookup lists are filled only for an
    ''' "Add" request.
    ''' </summary>
    Private Sub frmDBEditor_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.InvoicePaymentTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoicePayment)
        ' editRequest is cleared once the lists are filled, so the "Add" value is used by this
        ' load only.
        If GlobalVariables.editRequest = "Add" Then
            Me.ProductsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Products)
            Me.FieldsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Fields)
            Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
            Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)
            GlobalVariables.editRequest = ""
        End If
        ' Run after the tables are filled so the field value box shows a result when the form
        ' opens.
        calculateValue()

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' The shared flag is set to False, the opposite of Save, before the dialog closes without
        ' inserting anything.
        GlobalVariables.oSaveDBEditor = False
        Me.Close()
    End Sub

    Private Sub txtPaidAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPaidAmount.TextChanged

    End Sub


    Private Sub txtFieldRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFieldRate.TextChanged
        calculateValue()

    End Sub

    Private Sub txtFieldPlus_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles txtFieldFix.SelectionChangeCommitted, txtFieldPlus.SelectionChangeCommitted
        calculateValue()
    End Sub


    ''' <summary>
    ''' Character code 46 is the decimal point. It is refused as the first character. Otherwise only
    ''' Enter, Backspace, the point and digits pass. A second point is not blocked here.
    ''' </summary>
    Private Sub txtItemQty_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemQty.KeyPress

        Dim txtItemQty As TextBox = sender

        If (Asc(e.KeyChar) = 46 And txtItemQty.Text.Length = 0) Then
            e.Handled = True
        End If
        ' Keys.Enter and Keys.Back have the same codes as the carriage-return and backspace
        ' characters, so they are compared to Asc directly.
        If Not ((Asc(e.KeyChar) = Keys.Enter) _
           OrElse (Asc(e.KeyChar) = Keys.Back) _
           OrElse (Asc(e.KeyChar) = 46) _
           OrElse (IsNumeric(e.KeyChar))) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as txtItemQty_KeyPress, applied to the unit price.
    ''' </summary>
    Private Sub txtItemUnitPrice_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemUnitPrice.KeyPress

        Dim txtItemUPrice As TextBox = sender

        If (Asc(e.KeyChar) = 46 And txtItemUPrice.Text.Length = 0) Then
            e.Handled = True
        End If
        If Not ((Asc(e.KeyChar) = Keys.Enter) _
           OrElse (Asc(e.KeyChar) = Keys.Back) _
           OrElse (Asc(e.KeyChar) = 46) _
           OrElse (IsNumeric(e.KeyChar))) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as txtItemQty_KeyPress, applied to the shipment charge.
    ''' </summary>
    Private Sub txtShipCharge_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtShipCharge.KeyPress

        Dim txtShipCharge As TextBox = sender

        If (Asc(e.KeyChar) = 46 And txtShipCharge.Text.Length = 0) Then
            e.Handled = True
        End If
        If Not ((Asc(e.KeyChar) = Keys.Enter) _
           OrElse (Asc(e.KeyChar) = Keys.Back) _
           OrElse (Asc(e.KeyChar) = 46) _
           OrElse (IsNumeric(e.KeyChar))) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as txtItemQty_KeyPress. An accepted key still raises TextChanged, which calls
    ''' calculateValue.
    ''' </summary>
    Private Sub txtFieldRate_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFieldRate.KeyPress

        Dim txtFRate As TextBox = sender

        If (Asc(e.KeyChar) = 46 And txtFRate.Text.Length = 0) Then
            e.Handled = True
        End If
        If Not ((Asc(e.KeyChar) = Keys.Enter) _
           OrElse (Asc(e.KeyChar) = Keys.Back) _
           OrElse (Asc(e.KeyChar) = 46) _
           OrElse (IsNumeric(e.KeyChar))) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as txtItemQty_KeyPress. The balance is computed only by calculateBalanceDues,
    ''' not as the user types.
    ''' </summary>
    Private Sub txtPaidAmount_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaidAmount.KeyPress

        Dim pam As TextBox = sender

        If (Asc(e.KeyChar) = 46 And pam.Text.Length = 0) Then
            e.Handled = True
        End If
        If Not ((Asc(e.KeyChar) = Keys.Enter) _
           OrElse (Asc(e.KeyChar) = Keys.Back) _
           OrElse (Asc(e.KeyChar) = 46) _
           OrElse (IsNumeric(e.KeyChar))) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen entry's SelectedValue into the unit price. The item amount is recomputed
    ''' only when Save is pressed.
    ''' </summary>
    Private Sub txtItemName_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles txtItemName.SelectionChangeCommitted
        txtItemUnitPrice.Text = txtItemName.SelectedValue

    End Sub


End Class
