''' <summary>
''' Holds a value-type record of one college student's ID number, name, middle initial and GPA.
''' </summary>
Module ModStudentInfo
  Structure CollegeStudent
    Dim intIDNumber As Int32
    Dim strLastName As String
    Dim strFirstName As String
    Dim strMidInit As String
    Dim sngGPA As Single
  End Structure
End Module
