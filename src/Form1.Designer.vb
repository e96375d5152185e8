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
        Me.components = New System.ComponentModel.Container()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.CurrencyLabel = New System.Windows.Forms.Label()
        Me.USDLabel = New System.Windows.Forms.Label()
        Me.TotalLabel1 = New System.Windows.Forms.Label()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.CurrencyTextBox = New System.Windows.Forms.TextBox()
        Me.USDTextBox = New System.Windows.Forms.TextBox()
        Me.TotalTextBox1 = New System.Windows.Forms.TextBox()
        Me.btnCalculator = New System.Windows.Forms.Button()
        Me.btnAddAccount = New System.Windows.Forms.Button()
        Me.GoldpricesqlDataSet = New Gold_Price_live.goldpricesqlDataSet()
        Me.GoldPriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GoldPriceBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Gold_PriceTableAdapter = New Gold_Price_live.goldpricesqlDataSetTableAdapters.Gold_PriceTableAdapter()
        CType(Me.GoldpricesqlDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoldPriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoldPriceBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(12, 15)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(60, 13)
        Me.TotalLabel.TabIndex = 0
        Me.TotalLabel.Text = "Total EUR:"
        '
        'CurrencyLabel
        '
        Me.CurrencyLabel.AutoSize = True
        Me.CurrencyLabel.Location = New System.Drawing.Point(12, 41)
        Me.CurrencyLabel.Name = "CurrencyLabel"
        Me.CurrencyLabel.Size = New System.Drawing.Size(52, 13)
        Me.CurrencyLabel.TabIndex = 2
        Me.CurrencyLabel.Text = "Currency:"
        '
        'USDLabel
        '
        Me.USDLabel.AutoSize = True
        Me.USDLabel.Location = New System.Drawing.Point(12, 67)
        Me.USDLabel.Name = "USDLabel"
        Me.USDLabel.Size = New System.Drawing.Size(33, 13)
        Me.USDLabel.TabIndex = 4
        Me.USDLabel.Text = "USD:"
        '
        'TotalLabel1
        '
        Me.TotalLabel1.AutoSize = True
        Me.TotalLabel1.Location = New System.Drawing.Point(12, 93)
        Me.TotalLabel1.Name = "TotalLabel1"
        Me.TotalLabel1.Size = New System.Drawing.Size(60, 13)
        Me.TotalLabel1.TabIndex = 6
        Me.TotalLabel1.Text = "Total USD:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.BackColor = System.Drawing.Color.Silver
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GoldPriceBindingSource, "Total", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(90, 12)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalTextBox.TabIndex = 1
        '
        'CurrencyTextBox
        '
        Me.CurrencyTextBox.BackColor = System.Drawing.Color.Silver
        Me.CurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GoldPriceBindingSource, "Currency", True))
        Me.CurrencyTextBox.Location = New System.Drawing.Point(90, 38)
        Me.CurrencyTextBox.Name = "CurrencyTextBox"
        Me.CurrencyTextBox.ReadOnly = True
        Me.CurrencyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurrencyTextBox.TabIndex = 3
        '
        'USDTextBox
        '
        Me.USDTextBox.BackColor = System.Drawing.Color.Silver
        Me.USDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GoldPriceBindingSource, "USD", True))
        Me.USDTextBox.Location = New System.Drawing.Point(90, 64)
        Me.USDTextBox.Name = "USDTextBox"
        Me.USDTextBox.ReadOnly = True
        Me.USDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.USDTextBox.TabIndex = 5
        '
        'TotalTextBox1
        '
        Me.TotalTextBox1.BackColor = System.Drawing.Color.Silver
        Me.TotalTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GoldPriceBindingSource1, "Total", True))
        Me.TotalTextBox1.Location = New System.Drawing.Point(90, 90)
        Me.TotalTextBox1.Name = "TotalTextBox1"
        Me.TotalTextBox1.ReadOnly = True
        Me.TotalTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TotalTextBox1.TabIndex = 7
        '
        'btnCalculator
        '
        Me.btnCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculator.Location = New System.Drawing.Point(12, 124)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(85, 23)
        Me.btnCalculator.TabIndex = 8
        Me.btnCalculator.Text = "Calculator"
        Me.btnCalculator.UseVisualStyleBackColor = True
        '
        'btnAddAccount
        '
        Me.btnAddAccount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAccount.Location = New System.Drawing.Point(105, 124)
        Me.btnAddAccount.Name = "btnAddAccount"
        Me.btnAddAccount.Size = New System.Drawing.Size(85, 23)
        Me.btnAddAccount.TabIndex = 9
        Me.btnAddAccount.Text = "Add Account"
        Me.btnAddAccount.UseVisualStyleBackColor = True
        '
        'GoldpricesqlDataSet
        '
        Me.GoldpricesqlDataSet.DataSetName = "goldpricesqlDataSet"
        Me.GoldpricesqlDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GoldPriceBindingSource
        '
        Me.GoldPriceBindingSource.DataMember = "Gold Price"
        Me.GoldPriceBindingSource.DataSource = Me.GoldpricesqlDataSet
        Me.GoldPriceBindingSource.Filter = "Measure = 'EUR'"
        '
        'GoldPriceBindingSource1
        '
        Me.GoldPriceBindingSource1.DataMember = "Gold Price"
        Me.GoldPriceBindingSource1.DataSource = Me.GoldpricesqlDataSet
        Me.GoldPriceBindingSource1.Filter = "Measure = 'USD'"
        '
        'Gold_PriceTableAdapter
        '
        Me.Gold_PriceTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(204, 159)
        Me.Controls.Add(Me.btnAddAccount)
        Me.Controls.Add(Me.btnCalculator)
        Me.Controls.Add(Me.TotalTextBox1)
        Me.Controls.Add(Me.TotalLabel1)
        Me.Controls.Add(Me.USDTextBox)
        Me.Controls.Add(Me.USDLabel)
        Me.Controls.Add(Me.CurrencyTextBox)
        Me.Controls.Add(Me.CurrencyLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Controls.Add(Me.TotalLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gold Price live"
        CType(Me.GoldpricesqlDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoldPriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoldPriceBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents USDLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel1 As System.Windows.Forms.Label
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculator As System.Windows.Forms.Button
    Friend WithEvents btnAddAccount As System.Windows.Forms.Button
    Friend WithEvents GoldpricesqlDataSet As Gold_Price_live.goldpricesqlDataSet
    Friend WithEvents GoldPriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GoldPriceBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Gold_PriceTableAdapter As Gold_Price_live.goldpricesqlDataSetTableAdapters.Gold_PriceTableAdapter
End Class
