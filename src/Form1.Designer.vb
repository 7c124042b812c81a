Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radDiscount10 As System.Windows.Forms.RadioButton
    Friend WithEvents radDiscount20 As System.Windows.Forms.RadioButton
    Friend WithEvents radDiscountNo As System.Windows.Forms.RadioButton
    Friend WithEvents chkMakeover As System.Windows.Forms.CheckBox
    Friend WithEvents chkManicure As System.Windows.Forms.CheckBox
    Friend WithEvents lblMakeover As System.Windows.Forms.Label
    Friend WithEvents lblManicure As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTotalDue As System.Windows.Forms.Label
    Friend WithEvents lblPermanentmakeup As System.Windows.Forms.Label
    Friend WithEvents lblHairstyling As System.Windows.Forms.Label
    Friend WithEvents chkPermanentmakeup As System.Windows.Forms.CheckBox
    Friend WithEvents chkHairstyling As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCustomerName = New System.Windows.Forms.TextBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radDiscountNo = New System.Windows.Forms.RadioButton
        Me.radDiscount20 = New System.Windows.Forms.RadioButton
        Me.radDiscount10 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblPermanentmakeup = New System.Windows.Forms.Label
        Me.lblManicure = New System.Windows.Forms.Label
        Me.lblHairstyling = New System.Windows.Forms.Label
        Me.lblMakeover = New System.Windows.Forms.Label
        Me.chkPermanentmakeup = New System.Windows.Forms.CheckBox
        Me.chkManicure = New System.Windows.Forms.CheckBox
        Me.chkHairstyling = New System.Windows.Forms.CheckBox
        Me.chkMakeover = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTotalDue = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer Name"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.Location = New System.Drawing.Point(264, 16)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(160, 23)
        Me.txtCustomerName.TabIndex = 1
        Me.txtCustomerName.Text = ""
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(32, 264)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(96, 24)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "&Calculate"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(180, 264)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(96, 24)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "C&lear"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(328, 264)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 24)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radDiscountNo)
        Me.GroupBox1.Controls.Add(Me.radDiscount20)
        Me.GroupBox1.Controls.Add(Me.radDiscount10)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 144)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Discount"
        '
        'radDiscountNo
        '
        Me.radDiscountNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDiscountNo.Location = New System.Drawing.Point(16, 104)
        Me.radDiscountNo.Name = "radDiscountNo"
        Me.radDiscountNo.TabIndex = 2
        Me.radDiscountNo.Text = "No Discount"
        '
        'radDiscount20
        '
        Me.radDiscount20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDiscount20.Location = New System.Drawing.Point(16, 64)
        Me.radDiscount20.Name = "radDiscount20"
        Me.radDiscount20.Size = New System.Drawing.Size(112, 24)
        Me.radDiscount20.TabIndex = 1
        Me.radDiscount20.Text = "20% Discount"
        '
        'radDiscount10
        '
        Me.radDiscount10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDiscount10.Location = New System.Drawing.Point(16, 24)
        Me.radDiscount10.Name = "radDiscount10"
        Me.radDiscount10.Size = New System.Drawing.Size(112, 24)
        Me.radDiscount10.TabIndex = 0
        Me.radDiscount10.Text = "10% Discount"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblPermanentmakeup)
        Me.GroupBox2.Controls.Add(Me.lblManicure)
        Me.GroupBox2.Controls.Add(Me.lblHairstyling)
        Me.GroupBox2.Controls.Add(Me.lblMakeover)
        Me.GroupBox2.Controls.Add(Me.chkPermanentmakeup)
        Me.GroupBox2.Controls.Add(Me.chkManicure)
        Me.GroupBox2.Controls.Add(Me.chkHairstyling)
        Me.GroupBox2.Controls.Add(Me.chkMakeover)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(184, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 144)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Services"
        '
        'lblPermanentmakeup
        '
        Me.lblPermanentmakeup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPermanentmakeup.Location = New System.Drawing.Point(176, 120)
        Me.lblPermanentmakeup.Name = "lblPermanentmakeup"
        Me.lblPermanentmakeup.Size = New System.Drawing.Size(64, 16)
        Me.lblPermanentmakeup.TabIndex = 7
        '
        'lblManicure
        '
        Me.lblManicure.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManicure.Location = New System.Drawing.Point(176, 88)
        Me.lblManicure.Name = "lblManicure"
        Me.lblManicure.Size = New System.Drawing.Size(64, 16)
        Me.lblManicure.TabIndex = 6
        '
        'lblHairstyling
        '
        Me.lblHairstyling.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHairstyling.Location = New System.Drawing.Point(176, 56)
        Me.lblHairstyling.Name = "lblHairstyling"
        Me.lblHairstyling.Size = New System.Drawing.Size(64, 16)
        Me.lblHairstyling.TabIndex = 5
        '
        'lblMakeover
        '
        Me.lblMakeover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMakeover.Location = New System.Drawing.Point(176, 24)
        Me.lblMakeover.Name = "lblMakeover"
        Me.lblMakeover.Size = New System.Drawing.Size(64, 16)
        Me.lblMakeover.TabIndex = 4
        '
        'chkPermanentmakeup
        '
        Me.chkPermanentmakeup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPermanentmakeup.Location = New System.Drawing.Point(16, 120)
        Me.chkPermanentmakeup.Name = "chkPermanentmakeup"
        Me.chkPermanentmakeup.Size = New System.Drawing.Size(144, 16)
        Me.chkPermanentmakeup.TabIndex = 3
        Me.chkPermanentmakeup.Text = "&Permanent Makeup"
        '
        'chkManicure
        '
        Me.chkManicure.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkManicure.Location = New System.Drawing.Point(16, 88)
        Me.chkManicure.Name = "chkManicure"
        Me.chkManicure.Size = New System.Drawing.Size(104, 16)
        Me.chkManicure.TabIndex = 2
        Me.chkManicure.Text = "M&anicure"
        '
        'chkHairstyling
        '
        Me.chkHairstyling.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHairstyling.Location = New System.Drawing.Point(16, 56)
        Me.chkHairstyling.Name = "chkHairstyling"
        Me.chkHairstyling.Size = New System.Drawing.Size(104, 16)
        Me.chkHairstyling.TabIndex = 1
        Me.chkHairstyling.Text = "&Hair Styling"
        '
        'chkMakeover
        '
        Me.chkMakeover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMakeover.Location = New System.Drawing.Point(16, 24)
        Me.chkMakeover.Name = "chkMakeover"
        Me.chkMakeover.Size = New System.Drawing.Size(104, 16)
        Me.chkMakeover.TabIndex = 0
        Me.chkMakeover.Text = "&Makeover"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Total Due"
        '
        'lblTotalDue
        '
        Me.lblTotalDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDue.Location = New System.Drawing.Point(160, 216)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(88, 24)
        Me.lblTotalDue.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(480, 302)
        Me.Controls.Add(Me.lblTotalDue)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtCustomerName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
