<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbCurrencyPair = New System.Windows.Forms.ComboBox
        Me.txtYesterdayHigh = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtYesterdayLow = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtYesterdayClose = New System.Windows.Forms.TextBox
        Me.lblBuy = New System.Windows.Forms.Label
        Me.txtBuyXAt = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPlaceYourTargetAt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPlaceYourStopLossAt = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMoveYourStopLossToBreakevenAt = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMoveYourStopLossToBreakevenAt2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPlaceYourStopLossAt2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPlaceYourTargetAt2 = New System.Windows.Forms.TextBox
        Me.lblShortSell = New System.Windows.Forms.Label
        Me.txtShortSellXAt = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbCurrencyPair
        '
        Me.cmbCurrencyPair.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCurrencyPair.FormattingEnabled = True
        Me.cmbCurrencyPair.Items.AddRange(New Object() {"EUR/USD", "GBP/USD", "USD/CHF", "EUR/CHF", "AUD/USD", "USD/CAD", "NZD/USD", "EUR/GBP", "GBP/CHF", "USD/JPY", "GBP/JPY", "EUR/JPY"})
        Me.cmbCurrencyPair.Location = New System.Drawing.Point(13, 92)
        Me.cmbCurrencyPair.Name = "cmbCurrencyPair"
        Me.cmbCurrencyPair.Size = New System.Drawing.Size(121, 22)
        Me.cmbCurrencyPair.TabIndex = 0
        '
        'txtYesterdayHigh
        '
        Me.txtYesterdayHigh.Location = New System.Drawing.Point(12, 137)
        Me.txtYesterdayHigh.Name = "txtYesterdayHigh"
        Me.txtYesterdayHigh.Size = New System.Drawing.Size(122, 20)
        Me.txtYesterdayHigh.TabIndex = 1
        Me.txtYesterdayHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Currency Pair"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(10, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Yesterday's High"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Yesterday's Low"
        '
        'txtYesterdayLow
        '
        Me.txtYesterdayLow.Location = New System.Drawing.Point(12, 183)
        Me.txtYesterdayLow.Name = "txtYesterdayLow"
        Me.txtYesterdayLow.Size = New System.Drawing.Size(122, 20)
        Me.txtYesterdayLow.TabIndex = 4
        Me.txtYesterdayLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(10, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Yesterday's Close"
        '
        'txtYesterdayClose
        '
        Me.txtYesterdayClose.Location = New System.Drawing.Point(12, 227)
        Me.txtYesterdayClose.Name = "txtYesterdayClose"
        Me.txtYesterdayClose.Size = New System.Drawing.Size(122, 20)
        Me.txtYesterdayClose.TabIndex = 6
        Me.txtYesterdayClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBuy
        '
        Me.lblBuy.ForeColor = System.Drawing.Color.White
        Me.lblBuy.Location = New System.Drawing.Point(19, 23)
        Me.lblBuy.Name = "lblBuy"
        Me.lblBuy.Size = New System.Drawing.Size(178, 13)
        Me.lblBuy.TabIndex = 9
        Me.lblBuy.Text = "Buy x at"
        Me.lblBuy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBuyXAt
        '
        Me.txtBuyXAt.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtBuyXAt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBuyXAt.ForeColor = System.Drawing.Color.White
        Me.txtBuyXAt.Location = New System.Drawing.Point(203, 23)
        Me.txtBuyXAt.Name = "txtBuyXAt"
        Me.txtBuyXAt.ReadOnly = True
        Me.txtBuyXAt.Size = New System.Drawing.Size(59, 13)
        Me.txtBuyXAt.TabIndex = 8
        Me.txtBuyXAt.TabStop = False
        Me.txtBuyXAt.Text = "0"
        Me.txtBuyXAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(96, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 14)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Place your target at"
        '
        'txtPlaceYourTargetAt
        '
        Me.txtPlaceYourTargetAt.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtPlaceYourTargetAt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlaceYourTargetAt.ForeColor = System.Drawing.Color.White
        Me.txtPlaceYourTargetAt.Location = New System.Drawing.Point(203, 52)
        Me.txtPlaceYourTargetAt.Name = "txtPlaceYourTargetAt"
        Me.txtPlaceYourTargetAt.ReadOnly = True
        Me.txtPlaceYourTargetAt.Size = New System.Drawing.Size(59, 13)
        Me.txtPlaceYourTargetAt.TabIndex = 10
        Me.txtPlaceYourTargetAt.TabStop = False
        Me.txtPlaceYourTargetAt.Text = "0"
        Me.txtPlaceYourTargetAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(82, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 14)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Place your stop loss at"
        '
        'txtPlaceYourStopLossAt
        '
        Me.txtPlaceYourStopLossAt.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtPlaceYourStopLossAt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlaceYourStopLossAt.ForeColor = System.Drawing.Color.White
        Me.txtPlaceYourStopLossAt.Location = New System.Drawing.Point(203, 80)
        Me.txtPlaceYourStopLossAt.Name = "txtPlaceYourStopLossAt"
        Me.txtPlaceYourStopLossAt.ReadOnly = True
        Me.txtPlaceYourStopLossAt.Size = New System.Drawing.Size(59, 13)
        Me.txtPlaceYourStopLossAt.TabIndex = 12
        Me.txtPlaceYourStopLossAt.TabStop = False
        Me.txtPlaceYourStopLossAt.Text = "0"
        Me.txtPlaceYourStopLossAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(16, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(183, 14)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Move your stop loss to breakeven at"
        '
        'txtMoveYourStopLossToBreakevenAt
        '
        Me.txtMoveYourStopLossToBreakevenAt.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtMoveYourStopLossToBreakevenAt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMoveYourStopLossToBreakevenAt.ForeColor = System.Drawing.Color.White
        Me.txtMoveYourStopLossToBreakevenAt.Location = New System.Drawing.Point(203, 107)
        Me.txtMoveYourStopLossToBreakevenAt.Name = "txtMoveYourStopLossToBreakevenAt"
        Me.txtMoveYourStopLossToBreakevenAt.ReadOnly = True
        Me.txtMoveYourStopLossToBreakevenAt.Size = New System.Drawing.Size(59, 13)
        Me.txtMoveYourStopLossToBreakevenAt.TabIndex = 14
        Me.txtMoveYourStopLossToBreakevenAt.TabStop = False
        Me.txtMoveYourStopLossToBreakevenAt.Text = "0"
        Me.txtMoveYourStopLossToBreakevenAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(14, 233)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(183, 14)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Move your stop loss to breakeven at"
        '
        'txtMoveYourStopLossToBreakevenAt2
        '
        Me.txtMoveYourStopLossToBreakevenAt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtMoveYourStopLossToBreakevenAt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMoveYourStopLossToBreakevenAt2.ForeColor = System.Drawing.Color.White
        Me.txtMoveYourStopLossToBreakevenAt2.Location = New System.Drawing.Point(201, 233)
        Me.txtMoveYourStopLossToBreakevenAt2.Name = "txtMoveYourStopLossToBreakevenAt2"
        Me.txtMoveYourStopLossToBreakevenAt2.ReadOnly = True
        Me.txtMoveYourStopLossToBreakevenAt2.Size = New System.Drawing.Size(59, 13)
        Me.txtMoveYourStopLossToBreakevenAt2.TabIndex = 22
        Me.txtMoveYourStopLossToBreakevenAt2.TabStop = False
        Me.txtMoveYourStopLossToBreakevenAt2.Text = "0"
        Me.txtMoveYourStopLossToBreakevenAt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(80, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 14)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Place your stop loss at"
        '
        'txtPlaceYourStopLossAt2
        '
        Me.txtPlaceYourStopLossAt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtPlaceYourStopLossAt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlaceYourStopLossAt2.ForeColor = System.Drawing.Color.White
        Me.txtPlaceYourStopLossAt2.Location = New System.Drawing.Point(201, 205)
        Me.txtPlaceYourStopLossAt2.Name = "txtPlaceYourStopLossAt2"
        Me.txtPlaceYourStopLossAt2.ReadOnly = True
        Me.txtPlaceYourStopLossAt2.Size = New System.Drawing.Size(59, 13)
        Me.txtPlaceYourStopLossAt2.TabIndex = 20
        Me.txtPlaceYourStopLossAt2.TabStop = False
        Me.txtPlaceYourStopLossAt2.Text = "0"
        Me.txtPlaceYourStopLossAt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(94, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 14)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Place your target at"
        '
        'txtPlaceYourTargetAt2
        '
        Me.txtPlaceYourTargetAt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtPlaceYourTargetAt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlaceYourTargetAt2.ForeColor = System.Drawing.Color.White
        Me.txtPlaceYourTargetAt2.Location = New System.Drawing.Point(201, 177)
        Me.txtPlaceYourTargetAt2.Name = "txtPlaceYourTargetAt2"
        Me.txtPlaceYourTargetAt2.ReadOnly = True
        Me.txtPlaceYourTargetAt2.Size = New System.Drawing.Size(59, 13)
        Me.txtPlaceYourTargetAt2.TabIndex = 18
        Me.txtPlaceYourTargetAt2.TabStop = False
        Me.txtPlaceYourTargetAt2.Text = "0"
        Me.txtPlaceYourTargetAt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblShortSell
        '
        Me.lblShortSell.ForeColor = System.Drawing.Color.White
        Me.lblShortSell.Location = New System.Drawing.Point(16, 154)
        Me.lblShortSell.Name = "lblShortSell"
        Me.lblShortSell.Size = New System.Drawing.Size(179, 13)
        Me.lblShortSell.TabIndex = 17
        Me.lblShortSell.Text = "Short Sell x at"
        Me.lblShortSell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtShortSellXAt
        '
        Me.txtShortSellXAt.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.txtShortSellXAt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShortSellXAt.ForeColor = System.Drawing.Color.White
        Me.txtShortSellXAt.Location = New System.Drawing.Point(201, 154)
        Me.txtShortSellXAt.Name = "txtShortSellXAt"
        Me.txtShortSellXAt.ReadOnly = True
        Me.txtShortSellXAt.Size = New System.Drawing.Size(59, 13)
        Me.txtShortSellXAt.TabIndex = 16
        Me.txtShortSellXAt.TabStop = False
        Me.txtShortSellXAt.Text = "0"
        Me.txtShortSellXAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtBuyXAt)
        Me.GroupBox1.Controls.Add(Me.lblBuy)
        Me.GroupBox1.Controls.Add(Me.txtPlaceYourTargetAt)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtMoveYourStopLossToBreakevenAt2)
        Me.GroupBox1.Controls.Add(Me.txtPlaceYourStopLossAt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtPlaceYourStopLossAt2)
        Me.GroupBox1.Controls.Add(Me.txtMoveYourStopLossToBreakevenAt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtPlaceYourTargetAt2)
        Me.GroupBox1.Controls.Add(Me.txtShortSellXAt)
        Me.GroupBox1.Controls.Add(Me.lblShortSell)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(150, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 269)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trading Signals"
        Me.GroupBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 254)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Forex.My.Resources.Resources.image_software_new
        Me.PictureBox1.Location = New System.Drawing.Point(12, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 59)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(313, 35)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Note: Please use comma or period sign for decimals separate. According to your lo" & _
            "cal system setting"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(432, 286)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtYesterdayClose)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtYesterdayLow)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtYesterdayHigh)
        Me.Controls.Add(Me.cmbCurrencyPair)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forex ZenriNex"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbCurrencyPair As System.Windows.Forms.ComboBox
    Friend WithEvents txtYesterdayHigh As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtYesterdayLow As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYesterdayClose As System.Windows.Forms.TextBox
    Friend WithEvents lblBuy As System.Windows.Forms.Label
    Friend WithEvents txtBuyXAt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPlaceYourTargetAt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPlaceYourStopLossAt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMoveYourStopLossToBreakevenAt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMoveYourStopLossToBreakevenAt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPlaceYourStopLossAt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPlaceYourTargetAt2 As System.Windows.Forms.TextBox
    Friend WithEvents lblShortSell As System.Windows.Forms.Label
    Friend WithEvents txtShortSellXAt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
