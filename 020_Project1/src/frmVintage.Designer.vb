Partial Class frmVintage
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents lstTypes As System.Windows.Forms.ListBox
    Public WithEvents txtTotalCost As System.Windows.Forms.TextBox
	Public WithEvents lblDVDTypes As System.Windows.Forms.Label
	Public WithEvents txtDVDName As System.Windows.Forms.TextBox
	Public WithEvents txtDVDPrice As System.Windows.Forms.TextBox
	Public WithEvents btnPrint As System.Windows.Forms.Button
	Public WithEvents lstDVDs As System.Windows.Forms.ListBox
	Public WithEvents btnFindDVD As System.Windows.Forms.Button
	Public WithEvents txtLateFees As System.Windows.Forms.TextBox
	Public WithEvents txtAmountDue As System.Windows.Forms.TextBox
	Public WithEvents btnCalc As System.Windows.Forms.Button
	Public WithEvents txtTaxes As System.Windows.Forms.TextBox
	Public WithEvents txtCustName As System.Windows.Forms.TextBox
	Public WithEvents lblLateFees As System.Windows.Forms.Label
	Public WithEvents btnClear As System.Windows.Forms.Button
	Public WithEvents lblTotatlCost As System.Windows.Forms.Label
	Public WithEvents lblTransactionRecord As System.Windows.Forms.Label
	Public WithEvents lblAmountDue As System.Windows.Forms.Label
	Public WithEvents btnExit As System.Windows.Forms.Button
	Public WithEvents lblTaxes As System.Windows.Forms.Label
	Public WithEvents lblDVDPrice As System.Windows.Forms.Label
	Public WithEvents lblDVDName As System.Windows.Forms.Label
	Public WithEvents lblCustName As System.Windows.Forms.Label
	Public WithEvents btnCheck As System.Windows.Forms.Button
	Public WithEvents imgVintageLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblVintage As System.Windows.Forms.Label
	Public WithEvents optTypes As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtCustName = New System.Windows.Forms.TextBox
		Me.btnCheck = New System.Windows.Forms.Button
		Me.txtDVDName = New System.Windows.Forms.TextBox
		Me.btnFindDVD = New System.Windows.Forms.Button
		Me.lstTypes = New System.Windows.Forms.ListBox
		Me._optTypes_0 = New System.Windows.Forms.RadioButton
		Me._optTypes_1 = New System.Windows.Forms.RadioButton
		Me._optTypes_2 = New System.Windows.Forms.RadioButton
		Me.txtDVDPrice = New System.Windows.Forms.TextBox
		Me.txtLateFees = New System.Windows.Forms.TextBox
		Me.txtTotalCost = New System.Windows.Forms.TextBox
		Me.txtTaxes = New System.Windows.Forms.TextBox
		Me.txtAmountDue = New System.Windows.Forms.TextBox
		Me.btnCalc = New System.Windows.Forms.Button
		Me.btnPrint = New System.Windows.Forms.Button
		Me.btnClear = New System.Windows.Forms.Button
		Me.btnExit = New System.Windows.Forms.Button
		Me.lstDVDs = New System.Windows.Forms.ListBox
		Me.lblVintage = New System.Windows.Forms.Label
		Me.lblCustName = New System.Windows.Forms.Label
		Me.lblDVDName = New System.Windows.Forms.Label
		Me.lblDVDTypes = New System.Windows.Forms.Label
		Me.lblDVDPrice = New System.Windows.Forms.Label
		Me.lblLateFees = New System.Windows.Forms.Label
		Me.lblTotatlCost = New System.Windows.Forms.Label
		Me.lblTaxes = New System.Windows.Forms.Label
		Me.lblAmountDue = New System.Windows.Forms.Label
		Me.lblTransactionRecord = New System.Windows.Forms.Label
		Me.imgVintageLogo = New System.Windows.Forms.PictureBox
		Me.optTypes = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.SuspendLayout()
		Me.txtCustName.AcceptsReturn = True
		Me.txtCustName.AutoSize = False
		Me.txtCustName.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCustName.Location = New System.Drawing.Point(128, 104)
		Me.txtCustName.MaxLength = 0
		Me.txtCustName.Name = "txtCustName"
		Me.txtCustName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustName.Size = New System.Drawing.Size(161, 20)
		Me.txtCustName.TabIndex = 0
		Me.txtCustName.Text = ""
		Me.btnCheck.BackColor = System.Drawing.SystemColors.Control
		Me.btnCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCheck.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCheck.Location = New System.Drawing.Point(304, 96)
		Me.btnCheck.Name = "btnCheck"
		Me.btnCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCheck.Size = New System.Drawing.Size(97, 33)
		Me.btnCheck.TabIndex = 1
		Me.btnCheck.Text = "Check Members"
		Me.txtDVDName.AcceptsReturn = True
		Me.txtDVDName.AutoSize = False
		Me.txtDVDName.BackColor = System.Drawing.SystemColors.Window
		Me.txtDVDName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDVDName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDVDName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDVDName.Location = New System.Drawing.Point(128, 144)
		Me.txtDVDName.MaxLength = 0
		Me.txtDVDName.Name = "txtDVDName"
		Me.txtDVDName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDVDName.Size = New System.Drawing.Size(161, 20)
		Me.txtDVDName.TabIndex = 2
		Me.txtDVDName.Text = ""
		Me.btnFindDVD.BackColor = System.Drawing.SystemColors.Control
		Me.btnFindDVD.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnFindDVD.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFindDVD.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnFindDVD.Location = New System.Drawing.Point(304, 136)
		Me.btnFindDVD.Name = "btnFindDVD"
		Me.btnFindDVD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnFindDVD.Size = New System.Drawing.Size(97, 33)
		Me.btnFindDVD.TabIndex = 3
		Me.btnFindDVD.Text = "Find DVD"
		Me.lstTypes.BackColor = System.Drawing.SystemColors.Window
		Me.lstTypes.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstTypes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstTypes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstTypes.ItemHeight = 14
		Me.lstTypes.Items.AddRange(New Object() {"Kids", "Regular", "Classic"})
		Me.lstTypes.Location = New System.Drawing.Point(128, 184)
		Me.lstTypes.Name = "lstTypes"
		Me.lstTypes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstTypes.Size = New System.Drawing.Size(81, 46)
		Me.lstTypes.TabIndex = 4
		Me._optTypes_0.BackColor = System.Drawing.SystemColors.Control
		Me._optTypes_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optTypes_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optTypes_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optTypes_0.Location = New System.Drawing.Point(224, 184)
		Me._optTypes_0.Name = "_optTypes_0"
		Me._optTypes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optTypes_0.Size = New System.Drawing.Size(73, 17)
		Me._optTypes_0.TabIndex = 5
		Me._optTypes_0.Text = "Kids"
		Me._optTypes_1.BackColor = System.Drawing.SystemColors.Control
		Me._optTypes_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optTypes_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optTypes_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optTypes_1.Location = New System.Drawing.Point(224, 200)
		Me._optTypes_1.Name = "_optTypes_1"
		Me._optTypes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optTypes_1.Size = New System.Drawing.Size(73, 17)
		Me._optTypes_1.TabIndex = 6
		Me._optTypes_1.Text = "Regular"
		Me._optTypes_2.BackColor = System.Drawing.SystemColors.Control
		Me._optTypes_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optTypes_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optTypes_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optTypes_2.Location = New System.Drawing.Point(224, 216)
		Me._optTypes_2.Name = "_optTypes_2"
		Me._optTypes_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optTypes_2.Size = New System.Drawing.Size(73, 17)
		Me._optTypes_2.TabIndex = 7
		Me._optTypes_2.Text = "Classic"
		Me.txtDVDPrice.AcceptsReturn = True
		Me.txtDVDPrice.AutoSize = False
		Me.txtDVDPrice.BackColor = System.Drawing.SystemColors.Window
		Me.txtDVDPrice.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDVDPrice.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDVDPrice.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDVDPrice.Location = New System.Drawing.Point(128, 248)
		Me.txtDVDPrice.MaxLength = 0
		Me.txtDVDPrice.Name = "txtDVDPrice"
		Me.txtDVDPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDVDPrice.Size = New System.Drawing.Size(81, 20)
		Me.txtDVDPrice.TabIndex = 8
		Me.txtDVDPrice.Text = ""
		Me.txtLateFees.AcceptsReturn = True
		Me.txtLateFees.AutoSize = False
		Me.txtLateFees.BackColor = System.Drawing.SystemColors.Window
		Me.txtLateFees.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLateFees.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLateFees.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLateFees.Location = New System.Drawing.Point(128, 280)
		Me.txtLateFees.MaxLength = 0
		Me.txtLateFees.Name = "txtLateFees"
		Me.txtLateFees.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLateFees.Size = New System.Drawing.Size(81, 20)
		Me.txtLateFees.TabIndex = 9
		Me.txtLateFees.Text = ""
		Me.txtTotalCost.AcceptsReturn = True
		Me.txtTotalCost.AutoSize = False
		Me.txtTotalCost.BackColor = System.Drawing.SystemColors.Window
		Me.txtTotalCost.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTotalCost.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTotalCost.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTotalCost.Location = New System.Drawing.Point(128, 312)
		Me.txtTotalCost.MaxLength = 0
		Me.txtTotalCost.Name = "txtTotalCost"
		Me.txtTotalCost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTotalCost.Size = New System.Drawing.Size(81, 20)
		Me.txtTotalCost.TabIndex = 10
		Me.txtTotalCost.Text = ""
		Me.txtTaxes.AcceptsReturn = True
		Me.txtTaxes.AutoSize = False
		Me.txtTaxes.BackColor = System.Drawing.SystemColors.Window
		Me.txtTaxes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTaxes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTaxes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTaxes.Location = New System.Drawing.Point(128, 344)
		Me.txtTaxes.MaxLength = 0
		Me.txtTaxes.Name = "txtTaxes"
		Me.txtTaxes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTaxes.Size = New System.Drawing.Size(81, 20)
		Me.txtTaxes.TabIndex = 11
		Me.txtTaxes.Text = ""
		Me.txtAmountDue.AcceptsReturn = True
		Me.txtAmountDue.AutoSize = False
		Me.txtAmountDue.BackColor = System.Drawing.SystemColors.Window
		Me.txtAmountDue.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmountDue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAmountDue.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmountDue.Location = New System.Drawing.Point(128, 376)
		Me.txtAmountDue.MaxLength = 0
		Me.txtAmountDue.Name = "txtAmountDue"
		Me.txtAmountDue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmountDue.Size = New System.Drawing.Size(81, 20)
		Me.txtAmountDue.TabIndex = 12
		Me.txtAmountDue.Text = ""
		Me.btnCalc.BackColor = System.Drawing.SystemColors.Control
		Me.btnCalc.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCalc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCalc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCalc.Location = New System.Drawing.Point(424, 344)
		Me.btnCalc.Name = "btnCalc"
		Me.btnCalc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCalc.Size = New System.Drawing.Size(97, 33)
		Me.btnCalc.TabIndex = 13
		Me.btnCalc.Text = "Calculate"
		Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
		Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnPrint.Location = New System.Drawing.Point(536, 344)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnPrint.Size = New System.Drawing.Size(97, 33)
		Me.btnPrint.TabIndex = 14
		Me.btnPrint.Text = "Print"
		Me.btnClear.BackColor = System.Drawing.SystemColors.Control
		Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnClear.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnClear.Location = New System.Drawing.Point(424, 384)
		Me.btnClear.Name = "btnClear"
		Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnClear.Size = New System.Drawing.Size(97, 33)
		Me.btnClear.TabIndex = 15
		Me.btnClear.Text = "Clear"
		Me.btnExit.BackColor = System.Drawing.SystemColors.Control
		Me.btnExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnExit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnExit.Location = New System.Drawing.Point(536, 384)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnExit.Size = New System.Drawing.Size(97, 33)
		Me.btnExit.TabIndex = 16
		Me.btnExit.Text = "Exit"
		Me.lstDVDs.BackColor = System.Drawing.SystemColors.Window
		Me.lstDVDs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstDVDs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstDVDs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstDVDs.ItemHeight = 14
		Me.lstDVDs.Location = New System.Drawing.Point(424, 88)
		Me.lstDVDs.Name = "lstDVDs"
		Me.lstDVDs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstDVDs.Size = New System.Drawing.Size(209, 242)
		Me.lstDVDs.TabIndex = 17
		Me.lblVintage.BackColor = System.Drawing.SystemColors.Control
		Me.lblVintage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVintage.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVintage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVintage.Location = New System.Drawing.Point(128, 24)
		Me.lblVintage.Name = "lblVintage"
		Me.lblVintage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVintage.Size = New System.Drawing.Size(385, 41)
		Me.lblVintage.TabIndex = 18
		Me.lblVintage.Text = "Vintage DVDs"
		Me.lblVintage.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblCustName.BackColor = System.Drawing.SystemColors.Control
		Me.lblCustName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCustName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCustName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCustName.Location = New System.Drawing.Point(16, 104)
		Me.lblCustName.Name = "lblCustName"
		Me.lblCustName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCustName.Size = New System.Drawing.Size(105, 17)
		Me.lblCustName.TabIndex = 19
		Me.lblCustName.Text = "Customer Name"
		Me.lblDVDName.BackColor = System.Drawing.SystemColors.Control
		Me.lblDVDName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDVDName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDVDName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDVDName.Location = New System.Drawing.Point(16, 144)
		Me.lblDVDName.Name = "lblDVDName"
		Me.lblDVDName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDVDName.Size = New System.Drawing.Size(105, 17)
		Me.lblDVDName.TabIndex = 20
		Me.lblDVDName.Text = "DVD Name"
		Me.lblDVDTypes.BackColor = System.Drawing.SystemColors.Control
		Me.lblDVDTypes.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDVDTypes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDVDTypes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDVDTypes.Location = New System.Drawing.Point(16, 184)
		Me.lblDVDTypes.Name = "lblDVDTypes"
		Me.lblDVDTypes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDVDTypes.Size = New System.Drawing.Size(105, 17)
		Me.lblDVDTypes.TabIndex = 21
		Me.lblDVDTypes.Text = "DVD Type"
		Me.lblDVDPrice.BackColor = System.Drawing.SystemColors.Control
		Me.lblDVDPrice.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDVDPrice.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDVDPrice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDVDPrice.Location = New System.Drawing.Point(16, 248)
		Me.lblDVDPrice.Name = "lblDVDPrice"
		Me.lblDVDPrice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDVDPrice.Size = New System.Drawing.Size(105, 17)
		Me.lblDVDPrice.TabIndex = 22
		Me.lblDVDPrice.Text = "DVD Price"
		Me.lblLateFees.BackColor = System.Drawing.SystemColors.Control
		Me.lblLateFees.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLateFees.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLateFees.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLateFees.Location = New System.Drawing.Point(16, 280)
		Me.lblLateFees.Name = "lblLateFees"
		Me.lblLateFees.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLateFees.Size = New System.Drawing.Size(105, 17)
		Me.lblLateFees.TabIndex = 23
		Me.lblLateFees.Text = "Late Fees"
		Me.lblTotatlCost.BackColor = System.Drawing.SystemColors.Control
		Me.lblTotatlCost.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTotatlCost.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTotatlCost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTotatlCost.Location = New System.Drawing.Point(16, 312)
		Me.lblTotatlCost.Name = "lblTotatlCost"
		Me.lblTotatlCost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTotatlCost.Size = New System.Drawing.Size(105, 17)
		Me.lblTotatlCost.TabIndex = 24
		Me.lblTotatlCost.Text = "Total Cost"
		Me.lblTaxes.BackColor = System.Drawing.SystemColors.Control
		Me.lblTaxes.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTaxes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTaxes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTaxes.Location = New System.Drawing.Point(16, 344)
		Me.lblTaxes.Name = "lblTaxes"
		Me.lblTaxes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTaxes.Size = New System.Drawing.Size(105, 17)
		Me.lblTaxes.TabIndex = 25
		Me.lblTaxes.Text = "Taxes"
		Me.lblAmountDue.BackColor = System.Drawing.SystemColors.Control
		Me.lblAmountDue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAmountDue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAmountDue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAmountDue.Location = New System.Drawing.Point(16, 376)
		Me.lblAmountDue.Name = "lblAmountDue"
		Me.lblAmountDue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAmountDue.Size = New System.Drawing.Size(105, 17)
		Me.lblAmountDue.TabIndex = 26
		Me.lblAmountDue.Text = "Amount Due"
		Me.lblTransactionRecord.BackColor = System.Drawing.SystemColors.Control
		Me.lblTransactionRecord.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTransactionRecord.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTransactionRecord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTransactionRecord.Location = New System.Drawing.Point(424, 64)
		Me.lblTransactionRecord.Name = "lblTransactionRecord"
		Me.lblTransactionRecord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTransactionRecord.Size = New System.Drawing.Size(209, 17)
		Me.lblTransactionRecord.TabIndex = 27
		Me.lblTransactionRecord.Text = "Transaction Record"
		Me.lblTransactionRecord.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.imgVintageLogo.Location = New System.Drawing.Point(16, 8)
		Me.imgVintageLogo.Name = "imgVintageLogo"
		Me.imgVintageLogo.Size = New System.Drawing.Size(97, 81)
		Me.imgVintageLogo.TabIndex = 28
		Me.imgVintageLogo.TabStop = False
		Me.optTypes.SetIndex(_optTypes_0, CType(0, Short))
		Me.optTypes.SetIndex(_optTypes_1, CType(1, Short))
		Me.optTypes.SetIndex(_optTypes_2, CType(2, Short))
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(648, 433)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtCustName, Me.btnCheck, Me.txtDVDName, Me.btnFindDVD, Me.lstTypes, Me._optTypes_0, Me._optTypes_1, Me._optTypes_2, Me.txtDVDPrice, Me.txtLateFees, Me.txtTotalCost, Me.txtTaxes, Me.txtAmountDue, Me.btnCalc, Me.btnPrint, Me.btnClear, Me.btnExit, Me.lstDVDs, Me.lblVintage, Me.lblCustName, Me.lblDVDName, Me.lblDVDTypes, Me.lblDVDPrice, Me.lblLateFees, Me.lblTotatlCost, Me.lblTaxes, Me.lblAmountDue, Me.lblTransactionRecord, Me.imgVintageLogo})
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmVintage"
		Me.Text = "Vintage DVDs"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents _optTypes_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optTypes_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optTypes_2 As System.Windows.Forms.RadioButton
#End Region
End Class
