<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblUSD = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.lstListBox1 = New System.Windows.Forms.ListBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCalculator = New System.Windows.Forms.Button()
        Me.btnBGN = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblGram = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCurrency = New System.Windows.Forms.TextBox()
        Me.cbMeasure = New System.Windows.Forms.ComboBox()
        Me.GoldPriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GoldpricesqlDataSet = New Gold_Price_live.goldpricesqlDataSet()
        Me.GoldpricesqlDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Gold_PriceTableAdapter = New Gold_Price_live.goldpricesqlDataSetTableAdapters.Gold_PriceTableAdapter()
        CType(Me.GoldPriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoldpricesqlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoldpricesqlDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Location = New System.Drawing.Point(6, 42)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(34, 13)
        Me.lblValue.TabIndex = 1
        Me.lblValue.Text = "Value"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(46, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Currency"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Measure"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(183, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Karat"
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Location = New System.Drawing.Point(91, 183)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(13, 13)
        Me.lblPrice.TabIndex = 5
        Me.lblPrice.Text = "0"
        '
        'lblUSD
        '
        Me.lblUSD.AutoSize = True
        Me.lblUSD.Location = New System.Drawing.Point(184, 10)
        Me.lblUSD.Name = "lblUSD"
        Me.lblUSD.Size = New System.Drawing.Size(39, 13)
        Me.lblUSD.TabIndex = 6
        Me.lblUSD.Text = "Label1"
        '
        'txtValue
        '
        Me.txtValue.BackColor = System.Drawing.Color.Silver
        Me.txtValue.Location = New System.Drawing.Point(3, 58)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(37, 20)
        Me.txtValue.TabIndex = 7
        Me.txtValue.Text = "1"
        '
        'lstListBox1
        '
        Me.lstListBox1.BackColor = System.Drawing.Color.Silver
        Me.lstListBox1.FormattingEnabled = True
        Me.lstListBox1.Items.AddRange(New Object() {"24", "23", "22", "21", "20", "19", "18", "16", "14", "12", "10", "9", "8"})
        Me.lstListBox1.Location = New System.Drawing.Point(186, 58)
        Me.lstListBox1.Name = "lstListBox1"
        Me.lstListBox1.Size = New System.Drawing.Size(37, 30)
        Me.lstListBox1.TabIndex = 10
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.Silver
        Me.txtTotal.Location = New System.Drawing.Point(94, 142)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(62, 20)
        Me.txtTotal.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(155, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "USD:"
        '
        'btnCalculator
        '
        Me.btnCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculator.Location = New System.Drawing.Point(3, 142)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculator.TabIndex = 13
        Me.btnCalculator.Text = "EUR/USD"
        Me.btnCalculator.UseVisualStyleBackColor = True
        '
        'btnBGN
        '
        Me.btnBGN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBGN.Location = New System.Drawing.Point(172, 142)
        Me.btnBGN.Name = "btnBGN"
        Me.btnBGN.Size = New System.Drawing.Size(75, 23)
        Me.btnBGN.TabIndex = 14
        Me.btnBGN.Text = "BGN"
        Me.btnBGN.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(172, 178)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 15
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(172, 218)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 16
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(6, 9)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(30, 13)
        Me.lblTime.TabIndex = 17
        Me.lblTime.Text = "Time"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblGram
        '
        Me.lblGram.AutoSize = True
        Me.lblGram.Location = New System.Drawing.Point(91, 218)
        Me.lblGram.Name = "lblGram"
        Me.lblGram.Size = New System.Drawing.Size(13, 13)
        Me.lblGram.TabIndex = 20
        Me.lblGram.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "For Ounce"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "For Gram"
        '
        'txtCurrency
        '
        Me.txtCurrency.BackColor = System.Drawing.Color.Silver
        Me.txtCurrency.Location = New System.Drawing.Point(46, 58)
        Me.txtCurrency.Name = "txtCurrency"
        Me.txtCurrency.ReadOnly = True
        Me.txtCurrency.Size = New System.Drawing.Size(58, 20)
        Me.txtCurrency.TabIndex = 23
        '
        'cbMeasure
        '
        Me.cbMeasure.BackColor = System.Drawing.Color.Silver
        Me.cbMeasure.DataSource = Me.GoldPriceBindingSource
        Me.cbMeasure.DisplayMember = "Measure"
        Me.cbMeasure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMeasure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbMeasure.FormattingEnabled = True
        Me.cbMeasure.Location = New System.Drawing.Point(116, 58)
        Me.cbMeasure.Name = "cbMeasure"
        Me.cbMeasure.Size = New System.Drawing.Size(64, 21)
        Me.cbMeasure.TabIndex = 24
        Me.cbMeasure.ValueMember = "Measure"
        '
        'GoldPriceBindingSource
        '
        Me.GoldPriceBindingSource.DataMember = "Gold Price"
        Me.GoldPriceBindingSource.DataSource = Me.GoldpricesqlDataSet
        '
        'GoldpricesqlDataSet
        '
        Me.GoldpricesqlDataSet.DataSetName = "goldpricesqlDataSet"
        Me.GoldpricesqlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GoldpricesqlDataSetBindingSource
        '
        Me.GoldpricesqlDataSetBindingSource.DataSource = Me.GoldpricesqlDataSet
        Me.GoldpricesqlDataSetBindingSource.Position = 0
        '
        'Gold_PriceTableAdapter
        '
        Me.Gold_PriceTableAdapter.ClearBeforeFill = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(263, 258)
        Me.Controls.Add(Me.cbMeasure)
        Me.Controls.Add(Me.txtCurrency)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblGram)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnBGN)
        Me.Controls.Add(Me.btnCalculator)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.lstListBox1)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.lblUSD)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximumSize = New System.Drawing.Size(269, 282)
        Me.MinimumSize = New System.Drawing.Size(269, 282)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        CType(Me.GoldPriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoldpricesqlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoldpricesqlDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblUSD As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents lstListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCalculator As System.Windows.Forms.Button
    Friend WithEvents btnBGN As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblGram As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCurrency As System.Windows.Forms.TextBox
    Friend WithEvents cbMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents GoldpricesqlDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GoldpricesqlDataSet As Gold_Price_live.goldpricesqlDataSet
    Friend WithEvents GoldPriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gold_PriceTableAdapter As Gold_Price_live.goldpricesqlDataSetTableAdapters.Gold_PriceTableAdapter
End Class
