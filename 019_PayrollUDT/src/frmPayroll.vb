Imports System.IO
Partial Public Class frmPayroll

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' Main Startup Section
    Shared Sub Main()
        Application.Run(New frmPayroll)
    End Sub


    'Global Variables
    Dim strFileName As String   ' Stores the name of the open file
    ''' <summary>
    ''' Starts as True so exiting before any change does not ask to save.
    ''' </summary>
    Dim blnSaved As Boolean = True ' Has the data been saved?

    '----------------------------------------------------------------------------------------------
    ' Name    : Spacer
    ' Purpose : Adds spaces to strWord until it's equal to intSize.  (For display purposes only)
    ' Inputs  : strWord, intSize
    ' Outputs : Spaced strWord
    '----------------------------------------------------------------------------------------------
    Function Spacer(ByVal strWord As String, ByVal intSize As Integer) As String
        Dim strSpaces As String
        Dim intNumSpaces As Integer

        ' A word longer than intSize is returned unchanged, not truncated. For example, "Smith"
        ' with size 15 gets 10 trailing spaces.
        intNumSpaces = intSize - strWord.Length
        If intNumSpaces < 0 Then intNumSpaces = 0

        strSpaces = Space(intNumSpaces)
        Spacer = strWord & strSpaces
    End Function

    '----------------------------------------------------------------------------------------------
    ' Name    : ShowEmployee
    ' Purpose : Selects the record you want to see and poulates frmShowEmp
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub ShowEmployee()

        ' A list position is used directly as an array index, so the list and udtEmployees must
        ' always hold the same records in the same order.
        If lstEmployees.SelectedIndex <> -1 Then
            udtCurrentEmp = udtEmployees(lstEmployees.SelectedIndex)
            Dim frmEmpInfo As New frmShowEmp
            frmEmpInfo.Show()
        Else
            MsgBox("No employee selected.")
        End If

    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : lstEmployees_SelectedIndexChanged
    ' Purpose : Shows the info window when the user selects an employee
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub lstEmployees_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEmployees.SelectedIndexChanged
        ' A selection cleared by a delete or an open shows nothing.
        If lstEmployees.SelectedIndex <> -1 Then ShowEmployee()
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuEmpInfo_Click
    ' Purpose : Shows the Info screen when the user selects Show Employee from the menu
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuEmpInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEmpInfo.Click
        ShowEmployee()
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuEmpAdd_Click
    ' Purpose : Brings up the add dialog
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuEmpAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEmpAdd.Click
        Dim dlgAdd As New frmDialog
        Dim strEmp As String = ""
        Dim udtNewEmp As EmpRecord

        dlgAdd.ShowDialog()

        If dlgAdd.DialogResult = DialogResult.OK Then
            ' A pay rate that is not a number adds no employee, to the list or to the array.
            If Not IsNumeric(dlgAdd.txtPayRate.Text) Then
                MsgBox("The pay rate must be a number.")
                Exit Sub
            End If
            ' Each column is padded to 15 characters so the fixed-width list lines up under the
            ' column labels.
            strEmp = Spacer(dlgAdd.txtLastName.Text, 15) & vbTab
            strEmp = strEmp & Spacer(dlgAdd.txtFirstName.Text, 15) & vbTab
            strEmp = strEmp & Spacer(dlgAdd.txtPhoneNumber.Text, 15) & vbTab
            strEmp = strEmp & Spacer(dlgAdd.cboPayType.Text, 15) & vbTab

            lstEmployees.Items.Add(strEmp)

            udtNewEmp.strFName = dlgAdd.txtFirstName.Text
            udtNewEmp.strLName = dlgAdd.txtLastName.Text
            udtNewEmp.strPhone = dlgAdd.txtPhoneNumber.Text
            udtNewEmp.strSSNum = dlgAdd.txtSSNum.Text
            udtNewEmp.strPayType = dlgAdd.cboPayType.Text
            ' The text is converted to Decimal implicitly; it was checked to be a number above.
            udtNewEmp.decPayRate = dlgAdd.txtPayRate.Text

            ' The array keeps one slot beyond the count. With 3 employees the bounds become 0 to
            ' 4, the new record goes into slot 3, and the count becomes 4.
            ReDim Preserve udtEmployees(intEmpCntr + 1)
            udtEmployees(intEmpCntr) = udtNewEmp

            intEmpCntr += 1

        End If

        blnSaved = False
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuEmpDel_Click
    ' Purpose : Deletes an employee from the database
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuEmpDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEmpDel.Click
        ' Controls what record is deleted.
        Dim intSelected As Integer
        Dim intCntr As Integer

        If lstEmployees.SelectedIndex = -1 Then
            MsgBox("An employee has not been selected.")
        Else
            intSelected = lstEmployees.SelectedIndex
            lstEmployees.Items.RemoveAt(intSelected)


            ' Shifts each later record down one slot so the array stays in the same order as the
            ' list box. For example, with 5 employees, deleting index 1 moves slots 2 to 4 into 1
            ' to 3 and leaves 4 employees.
            For intCntr = intSelected To intEmpCntr - 2
                udtEmployees(intCntr) = udtEmployees(intCntr + 1)
            Next

            intEmpCntr -= 1
        End If

        blnSaved = False
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuFileExit_Click
    ' Purpose : Exits the program
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click, btnExit.Click
        Dim strInput As String

        ' Save the data to be exitted if data has not been saved
        If blnSaved = False Then
            strInput = InputBox("Save Changes to data?", "Harbor Video Payroll System")
            ' Only "Y" or "y" saves. Any other answer, including an empty one from Cancel, exits
            ' without saving.
            If UCase$(strInput) = "Y" Then
                SaveAs()
            End If
        End If

        End
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuFileSave_Click
    ' Purpose : Save the current file
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click

        Dim intCntr As Integer
        Dim intFileNumber As Integer
        Dim objFileInfo As System.IO.FileInfo

        ' A save with no file name, or whose file no longer exists, goes through the Save As
        ' dialog instead.
        If strFileName = "" Then
            SaveAs()
            Exit Sub
        End If
        objFileInfo = New System.IO.FileInfo(strFileName)

        If objFileInfo.Exists = True Then
            ' Deletes the old file so a save with fewer records cannot leave earlier records at
            ' the end of the file. Those leftover records would be counted again on the next open.
            Kill(strFileName)
        Else
            SaveAs()
            Exit Sub
        End If

        ' Lookup a free file number
        intFileNumber = FreeFile()

        ' Open the data file in random mode
        Try
            Dim udtEmp As EmpRecord
            ' The record length passed here must match the one used when opening, or records will
            ' not line up.
            FileOpen(intFileNumber, strFileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.LockReadWrite, Len(udtEmp))
        Catch ex As ArgumentOutOfRangeException
            MsgBox("Error Opening File", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Harbor Video Payroll")
            Exit Sub
        End Try

        ' Write the records of the array to the datafile
        For intCntr = 0 To intEmpCntr - 1
            ' Random-mode record numbers start at 1, so array index n is written as record n + 1.
            FilePut(1, udtEmployees(intCntr), intCntr + 1)
        Next

        blnSaved = True
        FileClose(intFileNumber)

    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : SaveAs
    ' Purpose : Brings up the save file dialog and asks what you want to save as
    '           Saves to the new file name
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub SaveAs()

        Dim intFileNumber As Integer
        Dim intCntr As Integer

        dlgSave.Filter = "All files(*.*)|*.*|Datafiles(*.dat)|*.dat"
        dlgSave.FilterIndex = 2

        ' Cancelling saves nothing and keeps the current file name.
        If dlgSave.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        strFileName = dlgSave.FileName

        ' Tests the fileinfo object to see if the file exists
        Dim objFileInfo As New System.IO.FileInfo(strFileName)
        If objFileInfo.Exists = True Then
            Kill(strFileName)
        End If

        Try
            intFileNumber = FreeFile()

            Dim udtEmpRec As EmpRecord
            FileOpen(intFileNumber, strFileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.LockReadWrite, Len(udtEmpRec))
        Catch ex As ArgumentOutOfRangeException
            MsgBox("Error Opening File", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Harbor Video Payroll")
            Exit Sub
        End Try

        ' Write the records of the array to the datafile
        For intCntr = 0 To intEmpCntr - 1
            FilePut(1, udtEmployees(intCntr), intCntr + 1)
        Next

        blnSaved = True
        FileClose(intFileNumber)
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuFileSaveAs_Click
    ' Purpose : Brings up the saveAs dialog
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveAs.Click
        SaveAs()
    End Sub

    '----------------------------------------------------------------------------------------------
    ' Name    : mnuFileOpen_Click
    ' Purpose : Opens a file (duh)
    ' Inputs  : None
    ' Outputs : None
    '----------------------------------------------------------------------------------------------

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        Dim intFileNumber As Integer
        Dim udtEmpRec As EmpRecord
        Dim intCntr As Integer
        Dim strEmp As String


        dlgOpen.Filter = "All files(*.*)|*.*|Datafiles(*.dat)|*.dat"
        dlgOpen.FilterIndex = 2

        ' Cancelling leaves the current list and file name as they were.
        If dlgOpen.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        strFileName = dlgOpen.FileName


        intFileNumber = FreeFile()
        Try
            FileOpen(intFileNumber, strFileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.LockReadWrite, Len(udtEmpRec))

            ' The record count is the file length divided by the fixed record size. For example,
            ' 300 bytes with 100-byte records gives 3. This count is only exact because every save
            ' deletes the old file first.
            intEmpCntr = CInt(LOF(1) / Len(udtEmpRec))

            lstEmployees.Items.Clear()

            For intCntr = 0 To intEmpCntr - 1
                FileGet(1, udtEmpRec, intCntr + 1)

                ' The array grows by one slot per record, so it ends with exactly intEmpCntr
                ' entries.
                ReDim Preserve udtEmployees(intCntr)
                udtEmployees(intCntr) = udtEmpRec

                strEmp = Spacer(Trim(udtEmpRec.strLName), 15)
                strEmp = strEmp & Spacer(Trim(udtEmpRec.strFName), 15) & vbTab
                strEmp = strEmp & Spacer(Trim(udtEmpRec.strPhone), 15) & vbTab
                strEmp = strEmp & udtEmpRec.strPayType & vbTab
                lstEmployees.Items.Add(strEmp)
            Next

            lblNumberofEmployees.Text = "Number of employees: " & CStr(intEmpCntr)

        Catch ex As ArgumentOutOfRangeException
            MsgBox("File Open Error: Please chekc that the file exists", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "File Open Error")
        Finally
            ' The file is closed whether or not reading failed.
            FileClose(intFileNumber)
        End Try
    End Sub
End Class
