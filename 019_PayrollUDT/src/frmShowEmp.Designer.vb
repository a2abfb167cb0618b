<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowEmp
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtHrsWorked As System.Windows.Forms.TextBox
    Friend WithEvents txtPayType As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSSNum As System.Windows.Forms.TextBox
    Friend WithEvents txtFName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLName As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCalculatePay As System.Windows.Forms.Button
    Friend WithEvents txtGrossPay As System.Windows.Forms.TextBox
    Friend WithEvents txtNetPay As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtPayRate = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSSNum = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLName = New System.Windows.Forms.TextBox
        Me.txtFName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHrsWorked = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtGrossPay = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtNetPay = New System.Windows.Forms.TextBox
        Me.btnCalculatePay = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtPayType = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtPayRate
        '
        Me.txtPayRate.Location = New System.Drawing.Point(112, 120)
        Me.txtPayRate.Name = "txtPayRate"
        Me.txtPayRate.Size = New System.Drawing.Size(104, 22)
        Me.txtPayRate.TabIndex = 22
        Me.txtPayRate.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Pay Rate"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Pay Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(376, 56)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(104, 22)
        Me.txtPhone.TabIndex = 18
        Me.txtPhone.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(288, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 17
        Me.Label3.Tag = ""
        Me.Label3.Text = "Phone Number"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSSNum
        '
        Me.txtSSNum.Location = New System.Drawing.Point(112, 56)
        Me.txtSSNum.Name = "txtSSNum"
        Me.txtSSNum.Size = New System.Drawing.Size(144, 22)
        Me.txtSSNum.TabIndex = 16
        Me.txtSSNum.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "SS#"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLName
        '
        Me.txtLName.Location = New System.Drawing.Point(272, 24)
        Me.txtLName.Name = "txtLName"
        Me.txtLName.Size = New System.Drawing.Size(208, 22)
        Me.txtLName.TabIndex = 14
        Me.txtLName.Text = ""
        '
        'txtFName
        '
        Me.txtFName.Location = New System.Drawing.Point(112, 24)
        Me.txtFName.Name = "txtFName"
        Me.txtFName.Size = New System.Drawing.Size(144, 22)
        Me.txtFName.TabIndex = 13
        Me.txtFName.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(288, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 40)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Hours Worked"
        '
        'txtHrsWorked
        '
        Me.txtHrsWorked.Location = New System.Drawing.Point(344, 112)
        Me.txtHrsWorked.Name = "txtHrsWorked"
        Me.txtHrsWorked.Size = New System.Drawing.Size(128, 22)
        Me.txtHrsWorked.TabIndex = 24
        Me.txtHrsWorked.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Gross Pay:"
        '
        'txtGrossPay
        '
        Me.txtGrossPay.Location = New System.Drawing.Point(120, 176)
        Me.txtGrossPay.Name = "txtGrossPay"
        Me.txtGrossPay.Size = New System.Drawing.Size(120, 22)
        Me.txtGrossPay.TabIndex = 26
        Me.txtGrossPay.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(272, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Net Pay:"
        '
        'txtNetPay
        '
        Me.txtNetPay.Location = New System.Drawing.Point(344, 176)
        Me.txtNetPay.Name = "txtNetPay"
        Me.txtNetPay.Size = New System.Drawing.Size(128, 22)
        Me.txtNetPay.TabIndex = 28
        Me.txtNetPay.Text = ""
        '
        'btnCalculatePay
        '
        Me.btnCalculatePay.Location = New System.Drawing.Point(48, 216)
        Me.btnCalculatePay.Name = "btnCalculatePay"
        Me.btnCalculatePay.Size = New System.Drawing.Size(112, 40)
        Me.btnCalculatePay.TabIndex = 29
        Me.btnCalculatePay.Text = "Calculate Pay"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(200, 216)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(112, 40)
        Me.btnPrint.TabIndex = 30
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 216)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 40)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        '
        'txtPayType
        '
        Me.txtPayType.Location = New System.Drawing.Point(112, 88)
        Me.txtPayType.Name = "txtPayType"
        Me.txtPayType.Size = New System.Drawing.Size(144, 22)
        Me.txtPayType.TabIndex = 32
        Me.txtPayType.Text = "TextBox2"
        '
        'frmShowEmp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(512, 270)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPayType, Me.btnCancel, Me.btnPrint, Me.btnCalculatePay, Me.txtNetPay, Me.Label8, Me.txtGrossPay, Me.Label7, Me.txtHrsWorked, Me.Label6, Me.txtPayRate, Me.Label5, Me.Label4, Me.txtPhone, Me.Label3, Me.txtSSNum, Me.Label2, Me.txtLName, Me.txtFName, Me.Label1})
        Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmShowEmp"
        Me.Text = "Employee Information"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
