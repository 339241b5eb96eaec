' A car-purchase form totals selected options, the sales price and sales tax, subtracts a
' trade-in, and shows each stage in labels. The Calculate button and menu item both run
' CalculatePrice, which stores the final amount in decCurrentPrice. The Payments menu item reads
' that stored amount and lists monthly loan payments for one to ten years. Clear resets the inputs
' and labels, and the About item shows a credits box.
Imports System.Math

Public Class frmTalririxAutoCenter

#Region " Constants "

    Const decSTEREO_SYSTEM As Decimal = 425.76@
    Const decLEATHER_INTERIOR As Decimal = 987.41@
    Const decGPS_SYSTEM As Decimal = 1741.23@
    Const decPEARLIZED As Decimal = 345.72
    Const decCUSTOM_DETAILING As Decimal = 599.99
    Const decSALES_TAX As Decimal = 0.08
    Const decLOAN_INTEREST As Decimal = 0.03 ' Here you can increase the
    ' interest to see the effect on the
    ' monthly payment.

#End Region

#Region " Class-Wide Variables "

    ''' <summary>
    ''' Amount owed from the most recent CalculatePrice run, which the Payments report finances; it
    ''' stays zero until a price has been calculated.
    ''' </summary>
    Dim decCurrentPrice As Decimal

#End Region

#Region "Calculate Proceedures"

    ''' <summary>
    ''' Each stage is shown as its running total is built. Example: a 20000 price with only the
    ''' stereo gives accessories 425.76, tax 20425.76 × 0.08 = 1634.06, subtotal 22059.82, and with
    ''' a 5000 trade-in an amount of 17059.82.
    ''' </summary>
    Private Sub CalculatePrice()

        Dim decAccessoriesFinish As Decimal

        If chkStereo.Checked Then
            decAccessoriesFinish += decSTEREO_SYSTEM
        End If
        If chkLeather.Checked Then
            decAccessoriesFinish += decLEATHER_INTERIOR
        End If
        If chkNavigation.Checked Then
            decAccessoriesFinish += decGPS_SYSTEM
        End If
        ' Only one finish is added, and the standard finish adds nothing.
        If radPearlized.Checked Then
            decAccessoriesFinish += decPEARLIZED
        ElseIf radCustomized.Checked Then
            decAccessoriesFinish += decCUSTOM_DETAILING
        End If

        lblAccessories.Text = FormatCurrency(decAccessoriesFinish)
        decAccessoriesFinish += CDec(txtSalesPrice.Text)

        lblTax.Text = FormatCurrency(decAccessoriesFinish * decSALES_TAX)
        ' Tax is charged on accessories plus sales price, before the trade-in comes off.
        decAccessoriesFinish += decAccessoriesFinish * decSALES_TAX

        lblSubtotal.Text = FormatCurrency(decAccessoriesFinish)
        ' Text boxes are converted with CDec on each call, so their text must be numeric.
        decAccessoriesFinish -= CDec(txtTradeIn.Text)

        lblAmount.Text = FormatCurrency(decAccessoriesFinish)
        decCurrentPrice = decAccessoriesFinish

    End Sub

    ''' <summary>
    ''' Leaves decCurrentPrice unchanged.
    ''' </summary>
    Private Sub Clear()

        chkStereo.Checked = False
        chkLeather.Checked = False
        chkNavigation.Checked = False
        radStandard.Checked = True
        radPearlized.Checked = False
        radCustomized.Checked = False
        txtSalesPrice.Text = "$0.00"
        txtTradeIn.Text = "$0.00"
        lblAccessories.Text = ""
        lblTax.Text = ""
        lblSubtotal.Text = ""
        lblAmount.Text = ""

    End Sub

    ''' <summary>
    ''' Standard fixed-rate amortization payment. Example: L = 12000, c = 0.0025, n = 12 gives
    ''' (1.0025)^12 ≈ 1.030416 and a payment of about 1016.33. A zero c makes the divisor zero.
    ''' </summary>
    Private Function CalculatePayment(ByVal L As Decimal, ByVal c As Double, _
       ByVal n As Double) As Decimal
        ' L is the loan amount
        ' c is the monthly interest rate, in decimal form
        ' n is the number of monthly payments

        Return L * (c * Pow(1 + c, n)) / (Pow(1 + c, n) - 1)

    End Function

#End Region

#Region " Event Procedures "

    Private Sub btnCalculate_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnCalculate.Click

        CalculatePrice()

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnClear.Click

        Clear()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close()

    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click

        Clear()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub CalculatePriceToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles CalculatePriceToolStripMenuItem.Click

        CalculatePrice()

    End Sub

    Private Sub PaymentsToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles PaymentsToolStripMenuItem.Click

        Dim i As Integer
        Dim strReport As String = ""

        For i = 1 To 10
            Dim decMonthlyPayment As Decimal

            ' The annual rate is divided by 12 for the monthly rate, and i years become i × 12
            ' payments, so terms run from 12 to 120 months.
            decMonthlyPayment = CalculatePayment(decCurrentPrice, decLOAN_INTEREST / 12, i * 12)

            strReport &= "Paying off in " & i & " year(s): " & _
                FormatCurrency(decMonthlyPayment) & " per month."

            ' Line breaks go between entries only, so the message has no trailing blank line.
            If i < 10 Then
                strReport &= vbCrLf
            End If

        Next

        MessageBox.Show(strReport, "Payments Calculated at 3% Interest", _
            MessageBoxButtons.OK)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        MessageBox.Show("Form designed by Dr. Jane Doe" & vbCrLf & _
            "Form additions and programming by John Roe", _
            "About", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

End Class
