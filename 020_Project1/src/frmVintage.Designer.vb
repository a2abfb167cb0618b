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
#End Region
End Class
