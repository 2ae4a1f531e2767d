Imports System.Globalization

''' <summary>
''' Main form: reads yesterday's close for the chosen pair and fills the buy and short-sell panels
''' with entry, target, stop-loss and breakeven levels.
''' </summary>
Public Class Form1

    Dim DecimalSepartor As String 'Getting current setting deciamal separator 
    Dim LockChar As Keys


    Private Sub txtYesterdayClose_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYesterdayClose.Validating
        'only allow numeric input into txt field
        If txtYesterdayClose.Text.Length = 0 Then
        Else
            ' An empty field passes validation, which is why Button1_Click checks for blanks
            ' before calculating.
            e.Cancel = Not IsNumeric(txtYesterdayClose.Text)
            If e.Cancel Then
                MessageBox.Show("Field should be valid numeric value", "Data type miss match!", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
                'wrong input
            Else
                'correct syntax
                txtYesterdayClose.Text = formatNumber(txtYesterdayClose.Text)
            End If

        End If


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selecting the first pair means cmbCurrencyPair.Text is never empty, and formatNumber and
        ' Calculate always find a pair.
        cmbCurrencyPair.SelectedIndex = 0
        'Using current culture 
        DecimalSepartor = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If DecimalSepartor = "," Then
            ' The key that is not this culture's decimal separator is blocked in the input boxes.
            LockChar = Keys.OemPeriod
        Else
            LockChar = Keys.Oemcomma
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validating lets empty boxes through, so this is the only guard keeping CSng in Calculate
        ' from receiving an empty string.
        If txtYesterdayHigh.Text.Length = 0 Or txtYesterdayClose.Text.Length = 0 Or txtYesterdayLow.Text.Length = 0 Then


            MessageBox.Show("Please fill all field", "All fields should be filled", _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            GroupBox1.Visible = True
            lblBuy.Text = "Buy " & cmbCurrencyPair.Text & " at"
            lblShortSell.Text = "Short " & cmbCurrencyPair.Text & " at"
            Calculate()
        End If
    End Sub

    Private Sub Calculate()
        'Notes for Green dot next to comments
        'Answer to question HOW DOES THE PERCENTAGE WORK IN THE FORMULA

        'First calc the buy x at level
        'This is formula
        'C7+ANS50
        'Where answer 50 is=C7*0.25%

        'C7= value of Yesterdy close in textfield txtYesterdayclose
        ' C7*0.25% is answer 50 or 0.0025


        Dim BuyAtValue As Single
        If txtYesterdayClose.Text.Length = 0 Then

        Else
            Dim txtYesterdayCloseConv As Single = CSng(txtYesterdayClose.Text)
            'Calculating Buy X then putting Buy X value into target and so on
            If cmbCurrencyPair.Text = "USD/JPY" Or cmbCurrencyPair.Text = "EUR/JPY" Or cmbCurrencyPair.Text = "GBP/JPY" Then
                ' Buy entry is close times 1.0025. For example, a close of 1.2000 gives a buy of
                ' 1.2030, a target of 1.2070, a stop of 1.2010 and a breakeven of 1.2045.
                BuyAtValue = CSng(txtYesterdayCloseConv + txtYesterdayCloseConv * 0.0025)

                ' The JPY offsets are 100 times the others because these pairs are quoted to two
                ' decimals instead of four.
                txtPlaceYourTargetAt.Text = BuyAtValue + 0.4

                txtPlaceYourStopLossAt.Text = BuyAtValue - 0.2

                txtMoveYourStopLossToBreakevenAt.Text = BuyAtValue + 0.15

                'Calculating Short sell at next
                txtShortSellXAt.Text = txtYesterdayCloseConv - txtYesterdayCloseConv * 0.0025

                ' This reads back the unrounded text just written to txtShortSellXAt, so that box
                ' must be filled first. For example, a close of 1.2000 gives a short entry of
                ' 1.1970, a target of 1.1930, a stop of 1.1990 and a breakeven of 1.1955.
                txtPlaceYourTargetAt2.Text = Convert.ToDecimal(txtShortSellXAt.Text) - 0.4

                txtPlaceYourStopLossAt2.Text = Convert.ToDecimal(txtShortSellXAt.Text) + 0.2

                txtMoveYourStopLossToBreakevenAt2.Text = (Convert.ToDecimal(txtShortSellXAt.Text) - 0.15)

            Else
                BuyAtValue = CSng(txtYesterdayCloseConv + txtYesterdayCloseConv * 0.0025)

                txtPlaceYourTargetAt.Text = BuyAtValue + 0.004

                txtPlaceYourStopLossAt.Text = BuyAtValue - 0.002

                txtMoveYourStopLossToBreakevenAt.Text = BuyAtValue + 0.0015

                'Calculating Short sell at next
                txtShortSellXAt.Text = txtYesterdayCloseConv - txtYesterdayCloseConv * 0.0025

                txtPlaceYourTargetAt2.Text = Convert.ToDecimal(txtShortSellXAt.Text) - 0.004

                txtPlaceYourStopLossAt2.Text = Convert.ToDecimal(txtShortSellXAt.Text) + 0.002

                txtMoveYourStopLossToBreakevenAt2.Text = (Convert.ToDecimal(txtShortSellXAt.Text) - 0.0015)

            End If

            ' Offsets were added to unrounded values, and rounding happens only here, once per
            ' box. Every box must hold text that parses in the current culture before this block
            ' runs.
            txtBuyXAt.Text = formatNumber(CDec(BuyAtValue.ToString))

            txtPlaceYourTargetAt.Text = formatNumber(CDec(txtPlaceYourTargetAt.Text))

            txtPlaceYourStopLossAt.Text = formatNumber(CDec(txtPlaceYourStopLossAt.Text))

            txtMoveYourStopLossToBreakevenAt.Text = formatNumber(CDec(txtMoveYourStopLossToBreakevenAt.Text))

            'Calculating Short sell at next
            txtShortSellXAt.Text = formatNumber(CDec(txtShortSellXAt.Text))

            txtPlaceYourTargetAt2.Text = formatNumber(CDec(txtPlaceYourTargetAt2.Text))

            txtPlaceYourStopLossAt2.Text = formatNumber(CDec(txtPlaceYourStopLossAt2.Text))

            txtMoveYourStopLossToBreakevenAt2.Text = formatNumber(CDec(txtMoveYourStopLossToBreakevenAt2.Text))

        End If


    End Sub
    'Format display number according to the currency pair
    Private Function formatNumber(ByVal Number As Double)
        Dim returnValue As String
        ' Rounding follows the pair selected at the moment of the call, not when the value was
        ' entered.
        Dim strCurrentcurreny As String = cmbCurrencyPair.Text


        'Start formatting
        If strCurrentcurreny = "USD/JPY" Or strCurrentcurreny = "EUR/JPY" Or strCurrentcurreny = "GBP/JPY" Then
            ' JPY pairs show two decimals and all others show four. For example, 1.23456 is shown
            ' as "1.2346".
            returnValue = Math.Round(Number, 2).ToString("#.00")
        Else
            returnValue = Math.Round(Number, 4).ToString("#.0000")
        End If
        formatNumber = returnValue

    End Function

    Private Sub txtYesterdayHigh_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYesterdayHigh.Validating
        'only allow numeric input into txt field
        If txtYesterdayHigh.Text.Length = 0 Then
        Else
            e.Cancel = Not IsNumeric(txtYesterdayHigh.Text)
            If e.Cancel Then
                MessageBox.Show("Field should be valid numeric value", "Data type miss match!", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
                'wrong input
            Else
                'correct syntax             
                txtYesterdayHigh.Text = formatNumber(txtYesterdayHigh.Text)

            End If

        End If

    End Sub

    Private Sub txtYesterdayLow_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYesterdayLow.Validating
        'only allow numeric input into txt field
        If txtYesterdayLow.Text.Length = 0 Then
        Else
            e.Cancel = Not IsNumeric(txtYesterdayLow.Text)
            If e.Cancel Then
                MessageBox.Show("Field should be valid numeric value", "Data type miss match!", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
                'wrong input
            Else
                'correct syntax
                txtYesterdayLow.Text = formatNumber(txtYesterdayLow.Text)

            End If

        End If

    End Sub

    Private Sub txtYesterdayHigh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYesterdayHigh.KeyDown
        'Prevent input of a key
        If e.KeyValue = LockChar Then
            ' This stops the blocked separator character from reaching the text box.
            e.SuppressKeyPress = True
            'getting rid off
        End If
    End Sub

    Private Sub txtYesterdayLow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYesterdayLow.KeyDown
        'Prevent input of a key
        If e.KeyValue = LockChar Then
            e.SuppressKeyPress = True
            'getting rid off
        End If
    End Sub

    Private Sub txtYesterdayClose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYesterdayClose.KeyDown
        'Prevent input of a key
        If e.KeyValue = LockChar Then
            e.SuppressKeyPress = True
            'getting rid off
        End If
    End Sub
End Class
