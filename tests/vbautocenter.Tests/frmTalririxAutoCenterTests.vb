' Drives the form as the program joins it: its own controls, clicked with PerformClick. Run with
' LANG=en_US.UTF-8, as README says, so that "$0.00" and FormatCurrency are US dollars.
Public Class frmTalririxAutoCenterTests

    ''' <summary>
    ''' Show creates the form's window without blocking, so tests can set controls and click them
    ''' right away; the caller must close the returned form.
    ''' </summary>
    Private Function OpenForm() As frmTalririxAutoCenter
        Dim frm As New frmTalririxAutoCenter
        frm.Show()
        Return frm
    End Function

    ' Opens the form and prices README's example: $20,000.00 with the Stereo System and the
    ' Pearlized finish, less a trade-in of 1500.
    Private Function OpenPricedForm() As frmTalririxAutoCenter
        Dim frm As frmTalririxAutoCenter = OpenForm()
        frm.txtSalesPrice.Text = "$20,000.00"
        frm.txtTradeIn.Text = "1500"
        frm.chkStereo.Checked = True
        frm.radPearlized.Checked = True
        frm.btnCalculate.PerformClick()
        Return frm
    End Function

    ' Clicks the item, reads the message box it opens while it is open, closes it, and returns its
    ' title and text.
    Private Function ReadMessageBox(ByVal item As ToolStripMenuItem) As String()
        ' Stays Nothing if no message box ever opens, because only the tick that finds a box sets
        ' it.
        Dim result As String() = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it still runs inside the message box's
        ' modal loop while PerformClick below is blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' The box is found by its form type's name, and its text is
                                       ' read from a private field by reflection; the form's Text
                                       ' is the box's title.
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           timer.Stop()
                                           result = {box.Text, box.GetType().GetField("msgbox_text", _
                                               Reflection.BindingFlags.Instance Or _
                                               Reflection.BindingFlags.NonPublic).GetValue(box)}
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' This call blocks until the tick handler closes the box, so result is set by the time it
        ' returns.
        item.PerformClick()
        timer.Dispose()
        Return result
    End Function

    ''' <summary>
    ''' Invoking the entry point runs the program's message loop, which blocks the test. The timer's
    ''' tick fires inside that loop, records the main form's state, then clicks Exit. Invoke returns
    ''' only once the loop has ended, so reaching the assertion shows that Exit ended the program.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheMainWindowAndExitEndsTheProgram()
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim frm As frmTalririxAutoCenter = Application.OpenForms(0)
                                   seen = frm.Text & "|" & frm.StartPosition.ToString() & "|" & _
                                       frm.MainMenuStrip.Items(0).Text & frm.MainMenuStrip.Items(1).Text & _
                                       frm.MainMenuStrip.Items(2).Text & "|" & frm.txtSalesPrice.Text & "|" & _
                                       frm.txtTradeIn.Text & "|" & frm.radStandard.Checked
                                   frm.btnExit.PerformClick()
                               End Sub
        timer.Start()
        ' Passes a single argument, an empty string array, for the entry point's command-line
        ' parameter.
        GetType(frmTalririxAutoCenter).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()
        ' Menu captions keep their ampersands, which mark access keys.
        Assert.Equal("Talririx Auto Center|CenterScreen|&FileFi&nances&Help|$0.00|$0.00|True", seen)
    End Sub

    <Fact>
    Public Sub CalculatePriceAddsExtrasAndTaxThenSubtractsTheTradeIn()
        Dim frm As frmTalririxAutoCenter = OpenPricedForm()
        ' Stereo alone adds 425.76 and Pearlized adds 345.72, giving 771.48. Tax is 8% of
        ' 20,771.48, which is 1,661.72. The subtotal is 20,000 + 771.48 + 1,661.72 = 22,433.20,
        ' and less the 1500 trade-in the amount is 20,933.20.
        Assert.Equal({"$771.48", "$1,661.72", "$22,433.20", "$20,933.20"}, _
            {frm.lblAccessories.Text, frm.lblTax.Text, frm.lblSubtotal.Text, frm.lblAmount.Text})

        ' Standard finish adds nothing; tax is on price plus extras, before the trade-in.
        frm.radStandard.Checked = True
        frm.btnCalculate.PerformClick()
        Assert.Equal({"$425.76", "$1,634.06", "$22,059.82", "$20,559.82"}, _
            {frm.lblAccessories.Text, frm.lblTax.Text, frm.lblSubtotal.Text, frm.lblAmount.Text})

        ' The finishes are exclusive; all accessories together; a trade-in larger than the subtotal.
        frm.radCustomized.Checked = True
        frm.chkLeather.Checked = True
        frm.chkNavigation.Checked = True
        frm.txtSalesPrice.Text = "10000"
        frm.txtTradeIn.Text = "20000"
        ' The menu item runs the same calculation as the button.
        frm.CalculatePriceToolStripMenuItem.PerformClick()
        Assert.False(frm.radPearlized.Checked)
        ' Tax is 8% of 13,754.39. The trade-in leaves 14,854.74 − 20,000 = −5,145.26, which the US
        ' currency format shows in parentheses.
        Assert.Equal({"$3,754.39", "$1,100.35", "$14,854.74", "($5,145.26)"}, _
            {frm.lblAccessories.Text, frm.lblTax.Text, frm.lblSubtotal.Text, frm.lblAmount.Text})
        frm.Close()
    End Sub

    <Fact>
    Public Sub CalculatePriceThrowsOnTextThatIsNotNumeric()
        Dim frm As frmTalririxAutoCenter = OpenForm()
        frm.txtSalesPrice.Text = "twenty thousand"
        ' "$20,000.00" and "1500" both convert to numbers, but words raise InvalidCastException
        ' from the conversion and are not validated first.
        Assert.Throws(Of InvalidCastException)(Sub() frm.btnCalculate.PerformClick())
        frm.txtSalesPrice.Text = "20000"
        frm.txtTradeIn.Text = "none"
        Assert.Throws(Of InvalidCastException)(Sub() frm.CalculatePriceToolStripMenuItem.PerformClick())
        frm.Close()
    End Sub

    <Fact>
    Public Sub ClearResetsTheFormFromTheButtonAndTheMenu()
        Dim frm As frmTalririxAutoCenter = Nothing
        ' The lambdas capture the variable frm rather than a form, so each one clicks the form
        ' that was freshly opened on its own pass.
        For Each clear As Action In {Sub() frm.btnClear.PerformClick(), _
                                     Sub() frm.ClearToolStripMenuItem.PerformClick()}
            frm = OpenPricedForm()
            frm.chkLeather.Checked = True
            frm.chkNavigation.Checked = True
            clear()
            ' The four result labels are emptied, which leaves the trailing spaces after the
            ' trade-in text.
            Assert.Equal("False False False True False False $0.00 $0.00    ", String.Join(" ", _
                frm.chkStereo.Checked, frm.chkLeather.Checked, frm.chkNavigation.Checked, _
                frm.radStandard.Checked, frm.radPearlized.Checked, frm.radCustomized.Checked, _
                frm.txtSalesPrice.Text, frm.txtTradeIn.Text, frm.lblAccessories.Text, frm.lblTax.Text, _
                frm.lblSubtotal.Text, frm.lblAmount.Text))
            frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub PaymentsReportsTenYearsOfMonthlyPaymentsOnTheAmountDue()
        Dim frm As frmTalririxAutoCenter = OpenPricedForm()
        Dim box As String() = ReadMessageBox(frm.PaymentsToolStripMenuItem)
        Assert.Equal("Payments Calculated at 3% Interest", box(0))
        ' The text has no trailing line break; with one, the split would give eleven parts.
        Dim lines As String() = box(1).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(10, lines.Length)
        ' 1,772.91 repays 20,933.20 over 12 months at 3%/12 = 0.25% a month: 20,933.20 × 0.0025 /
        ' (1 − 1.0025^−12).
        Assert.Equal("Paying off in 1 year(s): $1,772.91 per month.", lines(0))
        Assert.Equal("Paying off in 5 year(s): $376.14 per month.", lines(4))
        Assert.Equal("Paying off in 10 year(s): $202.13 per month.", lines(9))
        frm.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheCredits()
        Dim frm As frmTalririxAutoCenter = OpenForm()
        ' Checks the title and the two credit lines, which are joined by CRLF.
        Assert.Equal({"About", "Form designed by Dr. Jane Doe" & vbCrLf & _
            "Form additions and programming by John Roe"}, ReadMessageBox(frm.AboutToolStripMenuItem))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheFormFromTheButtonAndTheMenu()
        Dim frm As frmTalririxAutoCenter = OpenForm()
        frm.btnExit.PerformClick()
        ' Closing a form shown without a dialog disposes it, so IsDisposed proves the form closed.
        Assert.True(frm.IsDisposed)
        frm = OpenForm()
        frm.ExitToolStripMenuItem.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

End Class
