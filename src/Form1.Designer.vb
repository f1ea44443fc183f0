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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.btnClassroom = New System.Windows.Forms.Button
        Me.btnLunchroom = New System.Windows.Forms.Button
        Me.btnPlayground = New System.Windows.Forms.Button
        Me.btnName = New System.Windows.Forms.Button
        Me.lblMints = New System.Windows.Forms.Label
        Me.lblChocolate = New System.Windows.Forms.Label
        Me.lblGum = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBuyMints = New System.Windows.Forms.TextBox
        Me.txtBuyChocolates = New System.Windows.Forms.TextBox
        Me.txtBuyGum = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnMaxGum = New System.Windows.Forms.Button
        Me.btnMaxChocolate = New System.Windows.Forms.Button
        Me.btnMaxMints = New System.Windows.Forms.Button
        Me.btnBuy = New System.Windows.Forms.Button
        Me.lblGumPrice = New System.Windows.Forms.Label
        Me.lblChocolatePrice = New System.Windows.Forms.Label
        Me.lblMintPrice = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnSellMaxGum = New System.Windows.Forms.Button
        Me.btnSellMaxChoc = New System.Windows.Forms.Button
        Me.btnSellMaxMints = New System.Windows.Forms.Button
        Me.btnSell = New System.Windows.Forms.Button
        Me.lblSellGumPrice = New System.Windows.Forms.Label
        Me.lblSellChocolatePrice = New System.Windows.Forms.Label
        Me.lblSellMintPrice = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtSellMints = New System.Windows.Forms.TextBox
        Me.txtSellGum = New System.Windows.Forms.TextBox
        Me.txtSellChocolate = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblDebt = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblBankBalance = New System.Windows.Forms.Label
        Me.lblInterestRate = New System.Windows.Forms.Label
        Me.lblInterestRatetext = New System.Windows.Forms.Label
        Me.btnBorrow = New System.Windows.Forms.Button
        Me.btnWithdraw = New System.Windows.Forms.Button
        Me.btnDeposit = New System.Windows.Forms.Button
        Me.txtBorrow = New System.Windows.Forms.TextBox
        Me.txtWithdraw = New System.Windows.Forms.TextBox
        Me.txtDeposit = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnPayDebts = New System.Windows.Forms.Button
        Me.btnClearBoxes = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblDaysLeft = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblCash = New System.Windows.Forms.Label
        Me.picRybo = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.picRybo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(318, 9)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(243, 20)
        Me.txtName.TabIndex = 0
        Me.txtName.Text = "Type your name..."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(273, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name:"
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName.Location = New System.Drawing.Point(276, 9)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(285, 34)
        Me.lblName.TabIndex = 2
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblName.Visible = False
        '
        'btnClassroom
        '
        Me.btnClassroom.Location = New System.Drawing.Point(13, 8)
        Me.btnClassroom.Name = "btnClassroom"
        Me.btnClassroom.Size = New System.Drawing.Size(76, 35)
        Me.btnClassroom.TabIndex = 3
        Me.btnClassroom.Text = "Classroom"
        Me.btnClassroom.UseVisualStyleBackColor = True
        Me.btnClassroom.Visible = False
        '
        'btnLunchroom
        '
        Me.btnLunchroom.Location = New System.Drawing.Point(95, 8)
        Me.btnLunchroom.Name = "btnLunchroom"
        Me.btnLunchroom.Size = New System.Drawing.Size(76, 35)
        Me.btnLunchroom.TabIndex = 4
        Me.btnLunchroom.Text = "Lunchroom"
        Me.btnLunchroom.UseVisualStyleBackColor = True
        Me.btnLunchroom.Visible = False
        '
        'btnPlayground
        '
        Me.btnPlayground.Location = New System.Drawing.Point(177, 8)
        Me.btnPlayground.Name = "btnPlayground"
        Me.btnPlayground.Size = New System.Drawing.Size(79, 35)
        Me.btnPlayground.TabIndex = 5
        Me.btnPlayground.Text = "Playground"
        Me.btnPlayground.UseVisualStyleBackColor = True
        Me.btnPlayground.Visible = False
        '
        'btnName
        '
        Me.btnName.Location = New System.Drawing.Point(542, 9)
        Me.btnName.Name = "btnName"
        Me.btnName.Size = New System.Drawing.Size(19, 20)
        Me.btnName.TabIndex = 6
        Me.btnName.Text = "Name Me"
        Me.btnName.UseVisualStyleBackColor = True
        Me.btnName.Visible = False
        '
        'lblMints
        '
        Me.lblMints.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMints.Location = New System.Drawing.Point(72, 16)
        Me.lblMints.Name = "lblMints"
        Me.lblMints.Size = New System.Drawing.Size(100, 23)
        Me.lblMints.TabIndex = 7
        '
        'lblChocolate
        '
        Me.lblChocolate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChocolate.Location = New System.Drawing.Point(72, 40)
        Me.lblChocolate.Name = "lblChocolate"
        Me.lblChocolate.Size = New System.Drawing.Size(100, 23)
        Me.lblChocolate.TabIndex = 8
        '
        'lblGum
        '
        Me.lblGum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGum.Location = New System.Drawing.Point(72, 64)
        Me.lblGum.Name = "lblGum"
        Me.lblGum.Size = New System.Drawing.Size(100, 23)
        Me.lblGum.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblGum)
        Me.GroupBox1.Controls.Add(Me.lblMints)
        Me.GroupBox1.Controls.Add(Me.lblChocolate)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 335)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 97)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Gum:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Chocolate:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Mints:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBuyMints
        '
        Me.txtBuyMints.Location = New System.Drawing.Point(24, 66)
        Me.txtBuyMints.Name = "txtBuyMints"
        Me.txtBuyMints.Size = New System.Drawing.Size(65, 20)
        Me.txtBuyMints.TabIndex = 12
        Me.txtBuyMints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyMints.Visible = False
        '
        'txtBuyChocolates
        '
        Me.txtBuyChocolates.Location = New System.Drawing.Point(108, 66)
        Me.txtBuyChocolates.Name = "txtBuyChocolates"
        Me.txtBuyChocolates.Size = New System.Drawing.Size(65, 20)
        Me.txtBuyChocolates.TabIndex = 13
        Me.txtBuyChocolates.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyChocolates.Visible = False
        '
        'txtBuyGum
        '
        Me.txtBuyGum.Location = New System.Drawing.Point(193, 66)
        Me.txtBuyGum.Name = "txtBuyGum"
        Me.txtBuyGum.Size = New System.Drawing.Size(65, 20)
        Me.txtBuyGum.TabIndex = 14
        Me.txtBuyGum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyGum.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnMaxGum)
        Me.GroupBox2.Controls.Add(Me.btnMaxChocolate)
        Me.GroupBox2.Controls.Add(Me.btnMaxMints)
        Me.GroupBox2.Controls.Add(Me.btnBuy)
        Me.GroupBox2.Controls.Add(Me.lblGumPrice)
        Me.GroupBox2.Controls.Add(Me.lblChocolatePrice)
        Me.GroupBox2.Controls.Add(Me.lblMintPrice)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtBuyMints)
        Me.GroupBox2.Controls.Add(Me.txtBuyGum)
        Me.GroupBox2.Controls.Add(Me.txtBuyChocolates)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 49)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 160)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        '
        'btnMaxGum
        '
        Me.btnMaxGum.Location = New System.Drawing.Point(193, 87)
        Me.btnMaxGum.Name = "btnMaxGum"
        Me.btnMaxGum.Size = New System.Drawing.Size(65, 23)
        Me.btnMaxGum.TabIndex = 24
        Me.btnMaxGum.Text = "Max"
        Me.btnMaxGum.UseVisualStyleBackColor = True
        '
        'btnMaxChocolate
        '
        Me.btnMaxChocolate.Location = New System.Drawing.Point(108, 87)
        Me.btnMaxChocolate.Name = "btnMaxChocolate"
        Me.btnMaxChocolate.Size = New System.Drawing.Size(65, 23)
        Me.btnMaxChocolate.TabIndex = 23
        Me.btnMaxChocolate.Text = "Max"
        Me.btnMaxChocolate.UseVisualStyleBackColor = True
        '
        'btnMaxMints
        '
        Me.btnMaxMints.Location = New System.Drawing.Point(24, 88)
        Me.btnMaxMints.Name = "btnMaxMints"
        Me.btnMaxMints.Size = New System.Drawing.Size(65, 23)
        Me.btnMaxMints.TabIndex = 22
        Me.btnMaxMints.Text = "Max"
        Me.btnMaxMints.UseVisualStyleBackColor = True
        '
        'btnBuy
        '
        Me.btnBuy.Font = New System.Drawing.Font("Maiandra GD", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy.Location = New System.Drawing.Point(32, 117)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Size = New System.Drawing.Size(212, 37)
        Me.btnBuy.TabIndex = 21
        Me.btnBuy.Text = "Buy"
        Me.btnBuy.UseVisualStyleBackColor = True
        Me.btnBuy.Visible = False
        '
        'lblGumPrice
        '
        Me.lblGumPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGumPrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGumPrice.Location = New System.Drawing.Point(193, 29)
        Me.lblGumPrice.Name = "lblGumPrice"
        Me.lblGumPrice.Size = New System.Drawing.Size(65, 34)
        Me.lblGumPrice.TabIndex = 20
        Me.lblGumPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGumPrice.Visible = False
        '
        'lblChocolatePrice
        '
        Me.lblChocolatePrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChocolatePrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChocolatePrice.Location = New System.Drawing.Point(108, 29)
        Me.lblChocolatePrice.Name = "lblChocolatePrice"
        Me.lblChocolatePrice.Size = New System.Drawing.Size(65, 34)
        Me.lblChocolatePrice.TabIndex = 19
        Me.lblChocolatePrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblChocolatePrice.Visible = False
        '
        'lblMintPrice
        '
        Me.lblMintPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMintPrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMintPrice.Location = New System.Drawing.Point(24, 29)
        Me.lblMintPrice.Name = "lblMintPrice"
        Me.lblMintPrice.Size = New System.Drawing.Size(65, 34)
        Me.lblMintPrice.TabIndex = 18
        Me.lblMintPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMintPrice.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(190, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Gum"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(104, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Chocolate"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Mints"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSellMaxGum)
        Me.GroupBox3.Controls.Add(Me.btnSellMaxChoc)
        Me.GroupBox3.Controls.Add(Me.btnSellMaxMints)
        Me.GroupBox3.Controls.Add(Me.btnSell)
        Me.GroupBox3.Controls.Add(Me.lblSellGumPrice)
        Me.GroupBox3.Controls.Add(Me.lblSellChocolatePrice)
        Me.GroupBox3.Controls.Add(Me.lblSellMintPrice)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtSellMints)
        Me.GroupBox3.Controls.Add(Me.txtSellGum)
        Me.GroupBox3.Controls.Add(Me.txtSellChocolate)
        Me.GroupBox3.Location = New System.Drawing.Point(294, 49)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 160)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        '
        'btnSellMaxGum
        '
        Me.btnSellMaxGum.Location = New System.Drawing.Point(194, 87)
        Me.btnSellMaxGum.Name = "btnSellMaxGum"
        Me.btnSellMaxGum.Size = New System.Drawing.Size(65, 23)
        Me.btnSellMaxGum.TabIndex = 34
        Me.btnSellMaxGum.Text = "Max"
        Me.btnSellMaxGum.UseVisualStyleBackColor = True
        '
        'btnSellMaxChoc
        '
        Me.btnSellMaxChoc.Location = New System.Drawing.Point(104, 88)
        Me.btnSellMaxChoc.Name = "btnSellMaxChoc"
        Me.btnSellMaxChoc.Size = New System.Drawing.Size(65, 23)
        Me.btnSellMaxChoc.TabIndex = 33
        Me.btnSellMaxChoc.Text = "Max"
        Me.btnSellMaxChoc.UseVisualStyleBackColor = True
        '
        'btnSellMaxMints
        '
        Me.btnSellMaxMints.Location = New System.Drawing.Point(22, 87)
        Me.btnSellMaxMints.Name = "btnSellMaxMints"
        Me.btnSellMaxMints.Size = New System.Drawing.Size(65, 23)
        Me.btnSellMaxMints.TabIndex = 32
        Me.btnSellMaxMints.Text = "Max"
        Me.btnSellMaxMints.UseVisualStyleBackColor = True
        '
        'btnSell
        '
        Me.btnSell.Font = New System.Drawing.Font("Maiandra GD", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSell.Location = New System.Drawing.Point(35, 117)
        Me.btnSell.Name = "btnSell"
        Me.btnSell.Size = New System.Drawing.Size(212, 37)
        Me.btnSell.TabIndex = 31
        Me.btnSell.Text = "Sell"
        Me.btnSell.UseVisualStyleBackColor = True
        Me.btnSell.Visible = False
        '
        'lblSellGumPrice
        '
        Me.lblSellGumPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSellGumPrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellGumPrice.Location = New System.Drawing.Point(194, 29)
        Me.lblSellGumPrice.Name = "lblSellGumPrice"
        Me.lblSellGumPrice.Size = New System.Drawing.Size(65, 34)
        Me.lblSellGumPrice.TabIndex = 30
        Me.lblSellGumPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSellGumPrice.Visible = False
        '
        'lblSellChocolatePrice
        '
        Me.lblSellChocolatePrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSellChocolatePrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellChocolatePrice.Location = New System.Drawing.Point(104, 29)
        Me.lblSellChocolatePrice.Name = "lblSellChocolatePrice"
        Me.lblSellChocolatePrice.Size = New System.Drawing.Size(65, 34)
        Me.lblSellChocolatePrice.TabIndex = 29
        Me.lblSellChocolatePrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSellChocolatePrice.Visible = False
        '
        'lblSellMintPrice
        '
        Me.lblSellMintPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSellMintPrice.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellMintPrice.Location = New System.Drawing.Point(22, 29)
        Me.lblSellMintPrice.Name = "lblSellMintPrice"
        Me.lblSellMintPrice.Size = New System.Drawing.Size(65, 34)
        Me.lblSellMintPrice.TabIndex = 28
        Me.lblSellMintPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSellMintPrice.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(193, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Gum"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(101, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Chocolate"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Mints"
        '
        'txtSellMints
        '
        Me.txtSellMints.Location = New System.Drawing.Point(22, 66)
        Me.txtSellMints.Name = "txtSellMints"
        Me.txtSellMints.Size = New System.Drawing.Size(65, 20)
        Me.txtSellMints.TabIndex = 22
        Me.txtSellMints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSellMints.Visible = False
        '
        'txtSellGum
        '
        Me.txtSellGum.Location = New System.Drawing.Point(194, 66)
        Me.txtSellGum.Name = "txtSellGum"
        Me.txtSellGum.Size = New System.Drawing.Size(65, 20)
        Me.txtSellGum.TabIndex = 24
        Me.txtSellGum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSellGum.Visible = False
        '
        'txtSellChocolate
        '
        Me.txtSellChocolate.Location = New System.Drawing.Point(104, 66)
        Me.txtSellChocolate.Name = "txtSellChocolate"
        Me.txtSellChocolate.Size = New System.Drawing.Size(65, 20)
        Me.txtSellChocolate.TabIndex = 23
        Me.txtSellChocolate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSellChocolate.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblDebt)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.lblBankBalance)
        Me.GroupBox4.Controls.Add(Me.lblInterestRate)
        Me.GroupBox4.Controls.Add(Me.lblInterestRatetext)
        Me.GroupBox4.Controls.Add(Me.btnBorrow)
        Me.GroupBox4.Controls.Add(Me.btnWithdraw)
        Me.GroupBox4.Controls.Add(Me.btnDeposit)
        Me.GroupBox4.Controls.Add(Me.txtBorrow)
        Me.GroupBox4.Controls.Add(Me.txtWithdraw)
        Me.GroupBox4.Controls.Add(Me.txtDeposit)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 216)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(558, 113)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bank"
        '
        'lblDebt
        '
        Me.lblDebt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDebt.Location = New System.Drawing.Point(430, 81)
        Me.lblDebt.Name = "lblDebt"
        Me.lblDebt.Size = New System.Drawing.Size(119, 25)
        Me.lblDebt.TabIndex = 13
        Me.lblDebt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(390, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Debt:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(371, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Balance:"
        '
        'lblBankBalance
        '
        Me.lblBankBalance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBankBalance.Location = New System.Drawing.Point(430, 43)
        Me.lblBankBalance.Name = "lblBankBalance"
        Me.lblBankBalance.Size = New System.Drawing.Size(121, 25)
        Me.lblBankBalance.TabIndex = 10
        Me.lblBankBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInterestRate
        '
        Me.lblInterestRate.AutoSize = True
        Me.lblInterestRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInterestRate.Location = New System.Drawing.Point(465, 15)
        Me.lblInterestRate.Name = "lblInterestRate"
        Me.lblInterestRate.Size = New System.Drawing.Size(2, 15)
        Me.lblInterestRate.TabIndex = 7
        '
        'lblInterestRatetext
        '
        Me.lblInterestRatetext.AutoSize = True
        Me.lblInterestRatetext.Location = New System.Drawing.Point(396, 16)
        Me.lblInterestRatetext.Name = "lblInterestRatetext"
        Me.lblInterestRatetext.Size = New System.Drawing.Size(71, 13)
        Me.lblInterestRatetext.TabIndex = 6
        Me.lblInterestRatetext.Text = "Interest Rate:"
        '
        'btnBorrow
        '
        Me.btnBorrow.Location = New System.Drawing.Point(253, 41)
        Me.btnBorrow.Name = "btnBorrow"
        Me.btnBorrow.Size = New System.Drawing.Size(116, 62)
        Me.btnBorrow.TabIndex = 5
        Me.btnBorrow.Text = "Borrow"
        Me.btnBorrow.UseVisualStyleBackColor = True
        Me.btnBorrow.Visible = False
        '
        'btnWithdraw
        '
        Me.btnWithdraw.Location = New System.Drawing.Point(131, 41)
        Me.btnWithdraw.Name = "btnWithdraw"
        Me.btnWithdraw.Size = New System.Drawing.Size(116, 62)
        Me.btnWithdraw.TabIndex = 4
        Me.btnWithdraw.Text = "Withdraw"
        Me.btnWithdraw.UseVisualStyleBackColor = True
        Me.btnWithdraw.Visible = False
        '
        'btnDeposit
        '
        Me.btnDeposit.Location = New System.Drawing.Point(9, 42)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(116, 61)
        Me.btnDeposit.TabIndex = 3
        Me.btnDeposit.Text = "Deposit"
        Me.btnDeposit.UseVisualStyleBackColor = True
        Me.btnDeposit.Visible = False
        '
        'txtBorrow
        '
        Me.txtBorrow.Location = New System.Drawing.Point(253, 15)
        Me.txtBorrow.Name = "txtBorrow"
        Me.txtBorrow.Size = New System.Drawing.Size(116, 20)
        Me.txtBorrow.TabIndex = 2
        Me.txtBorrow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBorrow.Visible = False
        '
        'txtWithdraw
        '
        Me.txtWithdraw.Location = New System.Drawing.Point(131, 15)
        Me.txtWithdraw.Name = "txtWithdraw"
        Me.txtWithdraw.Size = New System.Drawing.Size(116, 20)
        Me.txtWithdraw.TabIndex = 1
        Me.txtWithdraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtWithdraw.Visible = False
        '
        'txtDeposit
        '
        Me.txtDeposit.Location = New System.Drawing.Point(9, 16)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Size = New System.Drawing.Size(116, 20)
        Me.txtDeposit.TabIndex = 0
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDeposit.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnPayDebts)
        Me.GroupBox5.Controls.Add(Me.btnClearBoxes)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.lblDaysLeft)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.lblCash)
        Me.GroupBox5.Location = New System.Drawing.Point(318, 335)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(252, 97)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        '
        'btnPayDebts
        '
        Me.btnPayDebts.Location = New System.Drawing.Point(124, 12)
        Me.btnPayDebts.Name = "btnPayDebts"
        Me.btnPayDebts.Size = New System.Drawing.Size(111, 20)
        Me.btnPayDebts.TabIndex = 27
        Me.btnPayDebts.Text = "Pay Debts"
        Me.btnPayDebts.UseVisualStyleBackColor = True
        Me.btnPayDebts.Visible = False
        '
        'btnClearBoxes
        '
        Me.btnClearBoxes.Location = New System.Drawing.Point(11, 12)
        Me.btnClearBoxes.Name = "btnClearBoxes"
        Me.btnClearBoxes.Size = New System.Drawing.Size(109, 20)
        Me.btnClearBoxes.TabIndex = 26
        Me.btnClearBoxes.Text = "Clear Boxes"
        Me.btnClearBoxes.UseVisualStyleBackColor = True
        Me.btnClearBoxes.Visible = False
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(11, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 23)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Days"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDaysLeft
        '
        Me.lblDaysLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaysLeft.Location = New System.Drawing.Point(50, 35)
        Me.lblDaysLeft.Name = "lblDaysLeft"
        Me.lblDaysLeft.Size = New System.Drawing.Size(185, 23)
        Me.lblDaysLeft.TabIndex = 24
        Me.lblDaysLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(11, 58)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 23)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Cash"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash
        '
        Me.lblCash.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCash.Location = New System.Drawing.Point(50, 58)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(185, 23)
        Me.lblCash.TabIndex = 22
        Me.lblCash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picRybo
        '
        Me.picRybo.Image = CType(resources.GetObject("picRybo.Image"), System.Drawing.Image)
        Me.picRybo.Location = New System.Drawing.Point(11, 49)
        Me.picRybo.Name = "picRybo"
        Me.picRybo.Size = New System.Drawing.Size(559, 383)
        Me.picRybo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRybo.TabIndex = 25
        Me.picRybo.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 437)
        Me.Controls.Add(Me.picRybo)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnName)
        Me.Controls.Add(Me.btnPlayground)
        Me.Controls.Add(Me.btnLunchroom)
        Me.Controls.Add(Me.btnClassroom)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Candy Wars 1.4"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.picRybo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnClassroom As System.Windows.Forms.Button
    Friend WithEvents btnLunchroom As System.Windows.Forms.Button
    Friend WithEvents btnPlayground As System.Windows.Forms.Button
    Friend WithEvents btnName As System.Windows.Forms.Button
    Friend WithEvents lblMints As System.Windows.Forms.Label
    Friend WithEvents lblChocolate As System.Windows.Forms.Label
    Friend WithEvents lblGum As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBuyMints As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyChocolates As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyGum As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblChocolatePrice As System.Windows.Forms.Label
    Friend WithEvents lblMintPrice As System.Windows.Forms.Label
    Friend WithEvents btnBuy As System.Windows.Forms.Button
    Friend WithEvents lblGumPrice As System.Windows.Forms.Label
    Friend WithEvents btnSell As System.Windows.Forms.Button
    Friend WithEvents lblSellGumPrice As System.Windows.Forms.Label
    Friend WithEvents lblSellChocolatePrice As System.Windows.Forms.Label
    Friend WithEvents lblSellMintPrice As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSellMints As System.Windows.Forms.TextBox
    Friend WithEvents txtSellGum As System.Windows.Forms.TextBox
    Friend WithEvents txtSellChocolate As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents lblInterestRatetext As System.Windows.Forms.Label
    Friend WithEvents btnBorrow As System.Windows.Forms.Button
    Friend WithEvents btnWithdraw As System.Windows.Forms.Button
    Friend WithEvents btnDeposit As System.Windows.Forms.Button
    Friend WithEvents txtBorrow As System.Windows.Forms.TextBox
    Friend WithEvents txtWithdraw As System.Windows.Forms.TextBox
    Friend WithEvents lblInterestRate As System.Windows.Forms.Label
    Friend WithEvents lblBankBalance As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnPayDebts As System.Windows.Forms.Button
    Friend WithEvents btnClearBoxes As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblDaysLeft As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents picRybo As System.Windows.Forms.PictureBox
    Friend WithEvents btnMaxGum As System.Windows.Forms.Button
    Friend WithEvents btnMaxChocolate As System.Windows.Forms.Button
    Friend WithEvents btnMaxMints As System.Windows.Forms.Button
    Friend WithEvents btnSellMaxGum As System.Windows.Forms.Button
    Friend WithEvents btnSellMaxChoc As System.Windows.Forms.Button
    Friend WithEvents btnSellMaxMints As System.Windows.Forms.Button
    Friend WithEvents lblDebt As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
