''' <summary>
''' Shared module state: an employee record layout, an array of such records, counters and a working
''' copy of one record.
''' </summary>
Module Module1
	Structure EmpRecord
		''' <summary>
		''' VBFixedString widths apply only to VB file I/O; strings assigned in memory keep their
		''' own length.
		''' </summary>
		<VBFixedString(15)> Public strFName As String
		<VBFixedString(20)> Public strLName As String
		<VBFixedString(11)> Public strSSNum As String
		<VBFixedString(12)> Public strPhone As String
		<VBFixedString(10)> Public strPayType As String
		Public decPayRate As Decimal
	End Structure

	''' <summary>
	''' Declared without bounds, so it stays Nothing until ReDim sizes it.
	''' </summary>
	Public udtEmployees() As EmpRecord
	Public intEmpCntr As Integer
	Public intCurrEmp As Integer
	Public udtCurrentEmp As EmpRecord
End Module
