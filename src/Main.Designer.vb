<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.YearsInterestOnly1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Term1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Interest1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Amount1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonPrintA = New System.Windows.Forms.Button
        Me.ButtonCalculate = New System.Windows.Forms.Button
        Me.DataSet1 = New System.Data.DataSet
        Me.Amort = New System.Data.DataTable
        Me.Payment = New System.Data.DataColumn
        Me.Amount = New System.Data.DataColumn
        Me.Interest = New System.Data.DataColumn
        Me.Principle = New System.Data.DataColumn
        Me.Balance = New System.Data.DataColumn
        Me.MonthlyPayment = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PaymentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterestDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrincipleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NewAmount = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.NewRate = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.AdditionalPayment = New System.Windows.Forms.CheckBox
        Me.PaymentYear = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ChangeInterest = New System.Windows.Forms.CheckBox
        Me.InterestYear = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.InterestOnly = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.MBalance = New System.Windows.Forms.TextBox
        Me.MTotal = New System.Windows.Forms.TextBox
        Me.PTotal = New System.Windows.Forms.TextBox
        Me.M5 = New System.Windows.Forms.TextBox
        Me.Cash10 = New System.Windows.Forms.TextBox
        Me.P5 = New System.Windows.Forms.TextBox
        Me.Cash5 = New System.Windows.Forms.TextBox
        Me.M4 = New System.Windows.Forms.TextBox
        Me.Cash9 = New System.Windows.Forms.TextBox
        Me.P4 = New System.Windows.Forms.TextBox
        Me.Cash4 = New System.Windows.Forms.TextBox
        Me.M3 = New System.Windows.Forms.TextBox
        Me.Cash8 = New System.Windows.Forms.TextBox
        Me.P3 = New System.Windows.Forms.TextBox
        Me.Cash3 = New System.Windows.Forms.TextBox
        Me.M2 = New System.Windows.Forms.TextBox
        Me.Cash7 = New System.Windows.Forms.TextBox
        Me.P2 = New System.Windows.Forms.TextBox
        Me.Cash2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.M1 = New System.Windows.Forms.TextBox
        Me.Cash6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.P1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Cash1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonAbout = New System.Windows.Forms.Button
        Me.ButtonInst = New System.Windows.Forms.Button
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(600, 529)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(111, 25)
        Me.ButtonClose.TabIndex = 5
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'YearsInterestOnly1
        '
        Me.YearsInterestOnly1.Location = New System.Drawing.Point(229, 45)
        Me.YearsInterestOnly1.Name = "YearsInterestOnly1"
        Me.YearsInterestOnly1.Size = New System.Drawing.Size(73, 20)
        Me.YearsInterestOnly1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(172, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "# Years"
        '
        'Term1
        '
        Me.Term1.Location = New System.Drawing.Point(20, 121)
        Me.Term1.Name = "Term1"
        Me.Term1.Size = New System.Drawing.Size(116, 20)
        Me.Term1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Term"
        '
        'Interest1
        '
        Me.Interest1.Location = New System.Drawing.Point(20, 78)
        Me.Interest1.Name = "Interest1"
        Me.Interest1.Size = New System.Drawing.Size(116, 20)
        Me.Interest1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Interest"
        '
        'Amount1
        '
        Me.Amount1.Location = New System.Drawing.Point(20, 34)
        Me.Amount1.Name = "Amount1"
        Me.Amount1.Size = New System.Drawing.Size(116, 20)
        Me.Amount1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Amount"
        '
        'ButtonPrintA
        '
        Me.ButtonPrintA.Location = New System.Drawing.Point(366, 529)
        Me.ButtonPrintA.Name = "ButtonPrintA"
        Me.ButtonPrintA.Size = New System.Drawing.Size(111, 25)
        Me.ButtonPrintA.TabIndex = 3
        Me.ButtonPrintA.Text = "Print Amortization"
        Me.ButtonPrintA.UseVisualStyleBackColor = True
        '
        'ButtonCalculate
        '
        Me.ButtonCalculate.Location = New System.Drawing.Point(15, 529)
        Me.ButtonCalculate.Name = "ButtonCalculate"
        Me.ButtonCalculate.Size = New System.Drawing.Size(111, 25)
        Me.ButtonCalculate.TabIndex = 2
        Me.ButtonCalculate.Text = "Calculate"
        Me.ButtonCalculate.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.Amort})
        '
        'Amort
        '
        Me.Amort.Columns.AddRange(New System.Data.DataColumn() {Me.Payment, Me.Amount, Me.Interest, Me.Principle, Me.Balance})
        Me.Amort.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"Payment"}, True)})
        Me.Amort.PrimaryKey = New System.Data.DataColumn() {Me.Payment}
        Me.Amort.TableName = "Amort"
        '
        'Payment
        '
        Me.Payment.AllowDBNull = False
        Me.Payment.Caption = "Payment"
        Me.Payment.ColumnName = "Payment"
        Me.Payment.DataType = GetType(Short)
        '
        'Amount
        '
        Me.Amount.Caption = "Amount"
        Me.Amount.ColumnName = "Amount"
        '
        'Interest
        '
        Me.Interest.Caption = "Interest"
        Me.Interest.ColumnName = "Interest"
        '
        'Principle
        '
        Me.Principle.Caption = "Principle"
        Me.Principle.ColumnName = "Principle"
        '
        'Balance
        '
        Me.Balance.Caption = "Balance"
        Me.Balance.ColumnName = "Balance"
        '
        'MonthlyPayment
        '
        Me.MonthlyPayment.Location = New System.Drawing.Point(99, 233)
        Me.MonthlyPayment.Name = "MonthlyPayment"
        Me.MonthlyPayment.ReadOnly = True
        Me.MonthlyPayment.Size = New System.Drawing.Size(105, 20)
        Me.MonthlyPayment.TabIndex = 64
        Me.MonthlyPayment.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(96, 217)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(103, 13)
        Me.Label25.TabIndex = 62
        Me.Label25.Text = "Monthly Payment"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.InterestDataGridViewTextBoxColumn, Me.PrincipleDataGridViewTextBoxColumn, Me.BalanceDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "Amort"
        Me.DataGridView1.DataSource = Me.DataSet1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 292)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(699, 213)
        Me.DataGridView1.TabIndex = 65
        '
        'PaymentDataGridViewTextBoxColumn
        '
        Me.PaymentDataGridViewTextBoxColumn.DataPropertyName = "Payment"
        Me.PaymentDataGridViewTextBoxColumn.HeaderText = "#"
        Me.PaymentDataGridViewTextBoxColumn.Name = "PaymentDataGridViewTextBoxColumn"
        Me.PaymentDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentDataGridViewTextBoxColumn.Width = 40
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Pmt"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmountDataGridViewTextBoxColumn.Width = 53
        '
        'InterestDataGridViewTextBoxColumn
        '
        Me.InterestDataGridViewTextBoxColumn.DataPropertyName = "Interest"
        Me.InterestDataGridViewTextBoxColumn.HeaderText = "Interest"
        Me.InterestDataGridViewTextBoxColumn.Name = "InterestDataGridViewTextBoxColumn"
        Me.InterestDataGridViewTextBoxColumn.ReadOnly = True
        Me.InterestDataGridViewTextBoxColumn.Width = 75
        '
        'PrincipleDataGridViewTextBoxColumn
        '
        Me.PrincipleDataGridViewTextBoxColumn.DataPropertyName = "Principle"
        Me.PrincipleDataGridViewTextBoxColumn.HeaderText = "Principle"
        Me.PrincipleDataGridViewTextBoxColumn.Name = "PrincipleDataGridViewTextBoxColumn"
        Me.PrincipleDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrincipleDataGridViewTextBoxColumn.Width = 81
        '
        'BalanceDataGridViewTextBoxColumn
        '
        Me.BalanceDataGridViewTextBoxColumn.DataPropertyName = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.Name = "BalanceDataGridViewTextBoxColumn"
        Me.BalanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.BalanceDataGridViewTextBoxColumn.Width = 78
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NewAmount)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.NewRate)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.AdditionalPayment)
        Me.GroupBox1.Controls.Add(Me.PaymentYear)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ChangeInterest)
        Me.GroupBox1.Controls.Add(Me.InterestYear)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MonthlyPayment)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.InterestOnly)
        Me.GroupBox1.Controls.Add(Me.YearsInterestOnly1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Term1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Interest1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Amount1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(308, 263)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Loan"
        '
        'NewAmount
        '
        Me.NewAmount.Location = New System.Drawing.Point(229, 181)
        Me.NewAmount.Name = "NewAmount"
        Me.NewAmount.Size = New System.Drawing.Size(73, 20)
        Me.NewAmount.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(172, 184)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Amount"
        '
        'NewRate
        '
        Me.NewRate.Location = New System.Drawing.Point(229, 114)
        Me.NewRate.Name = "NewRate"
        Me.NewRate.Size = New System.Drawing.Size(73, 20)
        Me.NewRate.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(187, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "Rate"
        '
        'AdditionalPayment
        '
        Me.AdditionalPayment.AutoSize = True
        Me.AdditionalPayment.Location = New System.Drawing.Point(152, 145)
        Me.AdditionalPayment.Name = "AdditionalPayment"
        Me.AdditionalPayment.Size = New System.Drawing.Size(107, 17)
        Me.AdditionalPayment.TabIndex = 8
        Me.AdditionalPayment.Text = "Additional Pmt"
        Me.AdditionalPayment.UseVisualStyleBackColor = True
        '
        'PaymentYear
        '
        Me.PaymentYear.Location = New System.Drawing.Point(229, 162)
        Me.PaymentYear.Name = "PaymentYear"
        Me.PaymentYear.Size = New System.Drawing.Size(73, 20)
        Me.PaymentYear.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(172, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "@ Year"
        '
        'ChangeInterest
        '
        Me.ChangeInterest.AutoSize = True
        Me.ChangeInterest.Location = New System.Drawing.Point(152, 78)
        Me.ChangeInterest.Name = "ChangeInterest"
        Me.ChangeInterest.Size = New System.Drawing.Size(116, 17)
        Me.ChangeInterest.TabIndex = 5
        Me.ChangeInterest.Text = "Change Interest"
        Me.ChangeInterest.UseVisualStyleBackColor = True
        '
        'InterestYear
        '
        Me.InterestYear.Location = New System.Drawing.Point(229, 95)
        Me.InterestYear.Name = "InterestYear"
        Me.InterestYear.Size = New System.Drawing.Size(73, 20)
        Me.InterestYear.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(172, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "@ Year"
        '
        'InterestOnly
        '
        Me.InterestOnly.AutoSize = True
        Me.InterestOnly.Location = New System.Drawing.Point(152, 28)
        Me.InterestOnly.Name = "InterestOnly"
        Me.InterestOnly.Size = New System.Drawing.Size(98, 17)
        Me.InterestOnly.TabIndex = 3
        Me.InterestOnly.Text = "Interest Only"
        Me.InterestOnly.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.MBalance)
        Me.GroupBox2.Controls.Add(Me.MTotal)
        Me.GroupBox2.Controls.Add(Me.PTotal)
        Me.GroupBox2.Controls.Add(Me.M5)
        Me.GroupBox2.Controls.Add(Me.Cash10)
        Me.GroupBox2.Controls.Add(Me.P5)
        Me.GroupBox2.Controls.Add(Me.Cash5)
        Me.GroupBox2.Controls.Add(Me.M4)
        Me.GroupBox2.Controls.Add(Me.Cash9)
        Me.GroupBox2.Controls.Add(Me.P4)
        Me.GroupBox2.Controls.Add(Me.Cash4)
        Me.GroupBox2.Controls.Add(Me.M3)
        Me.GroupBox2.Controls.Add(Me.Cash8)
        Me.GroupBox2.Controls.Add(Me.P3)
        Me.GroupBox2.Controls.Add(Me.Cash3)
        Me.GroupBox2.Controls.Add(Me.M2)
        Me.GroupBox2.Controls.Add(Me.Cash7)
        Me.GroupBox2.Controls.Add(Me.P2)
        Me.GroupBox2.Controls.Add(Me.Cash2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.M1)
        Me.GroupBox2.Controls.Add(Me.Cash6)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.P1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Cash1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(326, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(385, 263)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Totals"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(132, 227)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Monthly Balance"
        '
        'MBalance
        '
        Me.MBalance.Location = New System.Drawing.Point(239, 224)
        Me.MBalance.Name = "MBalance"
        Me.MBalance.ReadOnly = True
        Me.MBalance.Size = New System.Drawing.Size(128, 20)
        Me.MBalance.TabIndex = 76
        Me.MBalance.TabStop = False
        '
        'MTotal
        '
        Me.MTotal.Location = New System.Drawing.Point(293, 175)
        Me.MTotal.Name = "MTotal"
        Me.MTotal.ReadOnly = True
        Me.MTotal.Size = New System.Drawing.Size(74, 20)
        Me.MTotal.TabIndex = 75
        Me.MTotal.TabStop = False
        '
        'PTotal
        '
        Me.PTotal.Location = New System.Drawing.Point(110, 175)
        Me.PTotal.Name = "PTotal"
        Me.PTotal.ReadOnly = True
        Me.PTotal.Size = New System.Drawing.Size(74, 20)
        Me.PTotal.TabIndex = 74
        Me.PTotal.TabStop = False
        '
        'M5
        '
        Me.M5.Location = New System.Drawing.Point(293, 149)
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(74, 20)
        Me.M5.TabIndex = 19
        '
        'Cash10
        '
        Me.Cash10.Location = New System.Drawing.Point(199, 149)
        Me.Cash10.Name = "Cash10"
        Me.Cash10.Size = New System.Drawing.Size(74, 20)
        Me.Cash10.TabIndex = 18
        '
        'P5
        '
        Me.P5.Location = New System.Drawing.Point(110, 149)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(74, 20)
        Me.P5.TabIndex = 17
        '
        'Cash5
        '
        Me.Cash5.Location = New System.Drawing.Point(17, 149)
        Me.Cash5.Name = "Cash5"
        Me.Cash5.Size = New System.Drawing.Size(74, 20)
        Me.Cash5.TabIndex = 16
        '
        'M4
        '
        Me.M4.Location = New System.Drawing.Point(293, 123)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(74, 20)
        Me.M4.TabIndex = 15
        '
        'Cash9
        '
        Me.Cash9.Location = New System.Drawing.Point(199, 123)
        Me.Cash9.Name = "Cash9"
        Me.Cash9.Size = New System.Drawing.Size(74, 20)
        Me.Cash9.TabIndex = 14
        '
        'P4
        '
        Me.P4.Location = New System.Drawing.Point(110, 123)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(74, 20)
        Me.P4.TabIndex = 13
        '
        'Cash4
        '
        Me.Cash4.Location = New System.Drawing.Point(17, 123)
        Me.Cash4.Name = "Cash4"
        Me.Cash4.Size = New System.Drawing.Size(74, 20)
        Me.Cash4.TabIndex = 12
        '
        'M3
        '
        Me.M3.Location = New System.Drawing.Point(293, 97)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(74, 20)
        Me.M3.TabIndex = 11
        '
        'Cash8
        '
        Me.Cash8.Location = New System.Drawing.Point(199, 97)
        Me.Cash8.Name = "Cash8"
        Me.Cash8.Size = New System.Drawing.Size(74, 20)
        Me.Cash8.TabIndex = 10
        '
        'P3
        '
        Me.P3.Location = New System.Drawing.Point(110, 97)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(74, 20)
        Me.P3.TabIndex = 9
        '
        'Cash3
        '
        Me.Cash3.Location = New System.Drawing.Point(17, 97)
        Me.Cash3.Name = "Cash3"
        Me.Cash3.Size = New System.Drawing.Size(74, 20)
        Me.Cash3.TabIndex = 8
        '
        'M2
        '
        Me.M2.Location = New System.Drawing.Point(293, 71)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(74, 20)
        Me.M2.TabIndex = 7
        '
        'Cash7
        '
        Me.Cash7.Location = New System.Drawing.Point(199, 71)
        Me.Cash7.Name = "Cash7"
        Me.Cash7.Size = New System.Drawing.Size(74, 20)
        Me.Cash7.TabIndex = 6
        '
        'P2
        '
        Me.P2.Location = New System.Drawing.Point(110, 71)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(74, 20)
        Me.P2.TabIndex = 5
        '
        'Cash2
        '
        Me.Cash2.Location = New System.Drawing.Point(17, 71)
        Me.Cash2.Name = "Cash2"
        Me.Cash2.Size = New System.Drawing.Size(74, 20)
        Me.Cash2.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(290, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "$"
        '
        'M1
        '
        Me.M1.Location = New System.Drawing.Point(293, 45)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(74, 20)
        Me.M1.TabIndex = 3
        '
        'Cash6
        '
        Me.Cash6.Location = New System.Drawing.Point(199, 45)
        Me.Cash6.Name = "Cash6"
        Me.Cash6.Size = New System.Drawing.Size(74, 20)
        Me.Cash6.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(196, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Cash -"
        '
        'P1
        '
        Me.P1.Location = New System.Drawing.Point(110, 45)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(74, 20)
        Me.P1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(107, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "$"
        '
        'Cash1
        '
        Me.Cash1.Location = New System.Drawing.Point(17, 45)
        Me.Cash1.Name = "Cash1"
        Me.Cash1.Size = New System.Drawing.Size(74, 20)
        Me.Cash1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Cash +"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Location = New System.Drawing.Point(483, 529)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(111, 25)
        Me.ButtonPrint.TabIndex = 4
        Me.ButtonPrint.Text = "Print Form"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(249, 529)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(111, 25)
        Me.ButtonAbout.TabIndex = 66
        Me.ButtonAbout.Text = "About"
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'ButtonInst
        '
        Me.ButtonInst.Location = New System.Drawing.Point(132, 529)
        Me.ButtonInst.Name = "ButtonInst"
        Me.ButtonInst.Size = New System.Drawing.Size(111, 25)
        Me.ButtonInst.TabIndex = 67
        Me.ButtonInst.Text = "Instructions"
        Me.ButtonInst.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AcceptButton = Me.ButtonCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonInst)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonPrintA)
        Me.Controls.Add(Me.ButtonCalculate)
        Me.Controls.Add(Me.ButtonClose)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Franchise Opportunity Calculator"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents YearsInterestOnly1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Term1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Interest1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Amount1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrintA As System.Windows.Forms.Button
    Friend WithEvents ButtonCalculate As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Amort As System.Data.DataTable
    Friend WithEvents Payment As System.Data.DataColumn
    Friend WithEvents Amount As System.Data.DataColumn
    Friend WithEvents Interest As System.Data.DataColumn
    Friend WithEvents Principle As System.Data.DataColumn
    Friend WithEvents Balance As System.Data.DataColumn
    Friend WithEvents MonthlyPayment As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents InterestOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents M1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Cash6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents P1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cash1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MTotal As System.Windows.Forms.TextBox
    Friend WithEvents PTotal As System.Windows.Forms.TextBox
    Friend WithEvents M5 As System.Windows.Forms.TextBox
    Friend WithEvents Cash10 As System.Windows.Forms.TextBox
    Friend WithEvents P5 As System.Windows.Forms.TextBox
    Friend WithEvents Cash5 As System.Windows.Forms.TextBox
    Friend WithEvents M4 As System.Windows.Forms.TextBox
    Friend WithEvents Cash9 As System.Windows.Forms.TextBox
    Friend WithEvents P4 As System.Windows.Forms.TextBox
    Friend WithEvents Cash4 As System.Windows.Forms.TextBox
    Friend WithEvents M3 As System.Windows.Forms.TextBox
    Friend WithEvents Cash8 As System.Windows.Forms.TextBox
    Friend WithEvents P3 As System.Windows.Forms.TextBox
    Friend WithEvents Cash3 As System.Windows.Forms.TextBox
    Friend WithEvents M2 As System.Windows.Forms.TextBox
    Friend WithEvents Cash7 As System.Windows.Forms.TextBox
    Friend WithEvents P2 As System.Windows.Forms.TextBox
    Friend WithEvents Cash2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MBalance As System.Windows.Forms.TextBox
    Friend WithEvents PaymentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterestDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrincipleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdditionalPayment As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentYear As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ChangeInterest As System.Windows.Forms.CheckBox
    Friend WithEvents InterestYear As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
    Friend WithEvents NewAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NewRate As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonInst As System.Windows.Forms.Button

End Class
