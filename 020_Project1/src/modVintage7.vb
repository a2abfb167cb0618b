' Shared arrays keep member and DVD data matched by index, with counts of entries in use.
Option Explicit On
Module modVintage7

	'Array to hold values
	Public strMembers(100) As String
	''' <summary>
	''' Index i matches strMembers(i); a member added through frmMembers keeps the zero default fee.
	''' </summary>
	Public decLateFees(100) As Decimal
	Public strPhoneNumbers(100) As String
	Public strDVDs(100) As String
	Public decDVDPrice(100) As Decimal
	Public strDVDLoc(100) As String

	'Declare variables
	Public intNumMembers As Short
	Public intNumDVDs As Short
End Module
