''' <summary>
''' Drives Form1 as the program shows it: Show runs Form1_Load, the boxes are filled, Go is clicked
''' and the controls are read.
''' </summary>
Public Class Form1Tests

    ' Form1_Load reads the decimal separator of the culture in force when the form is shown.
    Private Shared Function Open(ByVal culture As String) As Form1
        ' The culture has to be in place before Show, because Show is what runs Form1_Load, so
        ' each test picks its separator by the culture string it passes here.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ' Runs the action and closes the message box that it opens; returns that box's caption, or
    ' Nothing when no box opened.
    Private Shared Function WarningOf(ByVal action As Action) As String
        Dim caption As String = Nothing
        ' A WinForms timer ticks through the message loop, which a modal box keeps running while
        ' the action waits, so the tick can find and close the box and let the action return.
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           ' Any open form other than Form1 is taken to be the
                                           ' box; only the first one found is read and closed.
                                           If TypeOf box IsNot Form1 Then
                                               caption = box.Text
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        ' Stays Nothing when the action returned before a tick found another form.
        Return caption
    End Function

    <Fact>
    Public Sub Start_lists_the_pairs_with_EUR_USD_selected_and_signals_hidden()
        Using form = Open("en-US")
            ' Twelve pairs are expected, and EUR/USD is the selection on load.
            Assert.Equal(12, form.cmbCurrencyPair.Items.Count)
            Assert.Equal("EUR/USD", form.cmbCurrencyPair.Text)
            Assert.False(form.GroupBox1.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("EUR/USD", "1.2000", "1.2030,1.2070,1.2010,1.2045,1.1970,1.1930,1.1990,1.1955")>
    <InlineData("USD/JPY", "100.00", "100.25,100.65,100.05,100.40,99.75,99.35,99.95,99.60")>
    Public Sub Go_shows_the_signals_for_the_pair(ByVal pair As String, ByVal close As String, ByVal levels As String)
        Using form = Open("en-US")
            form.cmbCurrencyPair.Text = pair
            form.txtYesterdayHigh.Text = close
            form.txtYesterdayLow.Text = close
            form.txtYesterdayClose.Text = close
            ' PerformClick clicks Go; Nothing here means the click raised no warning box.
            Assert.Null(WarningOf(AddressOf form.Button1.PerformClick))
            Assert.True(form.GroupBox1.Visible)
            Assert.Equal("Buy " & pair & " at", form.lblBuy.Text)
            Assert.Equal("Short " & pair & " at", form.lblShortSell.Text)
            ' The boxes are listed in the same order as the expected levels: the four buy-side
            ' values, then the four short-side values.
            Dim shown = {form.txtBuyXAt, form.txtPlaceYourTargetAt, form.txtPlaceYourStopLossAt, form.txtMoveYourStopLossToBreakevenAt,
                         form.txtShortSellXAt, form.txtPlaceYourTargetAt2, form.txtPlaceYourStopLossAt2, form.txtMoveYourStopLossToBreakevenAt2}
            ' With high, low and close all 1.2000, the EUR/USD levels are 1.2000 plus 0.0030,
            ' 0.0070, 0.0010 and 0.0045, then minus the same amounts. For USD/JPY at 100.00 the
            ' amounts are 0.25, 0.65, 0.05 and 0.40.
            Assert.Equal(levels, String.Join(",", shown.Select(Function(box) box.Text)))
        End Using
    End Sub

    <Fact>
    Public Sub Go_with_a_blank_box_warns_and_calculates_nothing()
        Using form = Open("en-US")
            form.txtYesterdayHigh.Text = "1.2100"
            form.txtYesterdayLow.Text = "1.1900"
            ' Close is left blank, so Go warns, the group stays hidden, and the result boxes keep
            ' their "0".
            Assert.Equal("All fields should be filled", WarningOf(AddressOf form.Button1.PerformClick))
            Assert.False(form.GroupBox1.Visible)
            Assert.Equal("0", form.txtBuyXAt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Leaving_a_box_rejects_text_and_rounds_numbers_to_the_pair()
        Using form = Open("en-US")
            For Each box In {form.txtYesterdayHigh, form.txtYesterdayLow, form.txtYesterdayClose}
                ' The pair is reset on each pass, because the previous pass ended on USD/JPY.
                form.cmbCurrencyPair.Text = "EUR/USD"
                box.Text = "abc"
                form.ActiveControl = box
                ' Moving focus from the box to Button1 makes the box leave, which is where its
                ' text is checked.
                Assert.Equal("Data type miss match!", WarningOf(Sub() form.ActiveControl = form.Button1))
                ' A rejected entry keeps the focus in the box.
                Assert.Same(box, form.ActiveControl)
                box.Text = "1.2"
                Assert.Null(WarningOf(Sub() form.ActiveControl = form.Button1))
                ' EUR/USD rounds to four decimals (1.2 becomes 1.2000), while USD/JPY below rounds
                ' to two (150 becomes 150.00).
                Assert.Equal("1.2000", box.Text)
                form.cmbCurrencyPair.Text = "USD/JPY"
                box.Text = "150"
                form.ActiveControl = box
                form.ActiveControl = form.Button1
                Assert.Equal("150.00", box.Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("en-US", Keys.Oemcomma, Keys.OemPeriod)>
    <InlineData("de-DE", Keys.OemPeriod, Keys.Oemcomma)>
    Public Sub Input_boxes_block_the_key_that_is_not_the_separator(ByVal culture As String, ByVal blocked As Keys, ByVal separator As Keys)
        Using form = Open(culture)
            ' OnKeyDown is protected, so reflection calls it to raise KeyDown on a box without a
            ' real key press.
            Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each box In {form.txtYesterdayHigh, form.txtYesterdayLow, form.txtYesterdayClose}
                ' A fresh KeyEventArgs is used for each press, because SuppressKeyPress is set on
                ' that object.
                Dim press = New KeyEventArgs(blocked)
                onKeyDown.Invoke(box, {press})
                ' en-US blocks the comma and lets the period through; de-DE does the reverse.
                Assert.True(press.SuppressKeyPress)
                press = New KeyEventArgs(separator)
                onKeyDown.Invoke(box, {press})
                Assert.False(press.SuppressKeyPress)
            Next
        End Using
    End Sub

End Class
