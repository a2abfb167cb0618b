Imports Xunit

''' <summary>007 ConnexionBD1: Form1 over the Employés table of bd1_V2000.mdb.</summary>
Public Class ConnexionBD1Tests

    Private Const Db = "bd1_V2000.mdb"

    Public Sub New()
        ' xUnit builds a new instance for each test, so this constructor gives every test its own
        ' copy of the database before the form opens it.
        InFreshFolder("007_ConnexionBD1/src/bin/Debug/net48/" & Db)
    End Sub

    <Fact>
    Public Sub Start_shows_the_count_and_the_second_employee_then_renames_him_in_memory()
        Using form As New ConnexionBD1.Form1()
            form.Show()
            Assert.Equal(" 4", form.TextBoxNombre.Text)
            Assert.Equal("Andrew", form.TextBoxNom.Text)
            Assert.Equal("Ben", form.DataSet11.Employés.Rows(1)("Prénom"))
            ' The data set already holds Ben while the file still holds Andrew, so showing the
            ' form renamed the employee in memory only.
            Assert.Equal("Andrew", Sql(Db, "SELECT Prénom FROM Employés WHERE [N° employé] = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub Sauvegarder_writes_Ben_and_Charger_reloads_from_the_database()
        Using form As New ConnexionBD1.Form1()
            form.Show()
            form.ButtonSauvegarder.PerformClick()
            Assert.Equal("Ben", Sql(Db, "SELECT Prénom FROM Employés WHERE [N° employé] = 2"))
            form.DataSet11.Employés.Rows(0)("Nom") = "Changé"
            form.ButtonCharger.PerformClick()
            ' Charger replaces the in-memory change with the file's value, "Davolio", while the
            ' Ben saved just before is kept.
            Assert.Equal("Davolio", form.DataSet11.Employés.Rows(0)("Nom"))
            Assert.Equal("Ben", form.TextBoxNom.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sauvegarder_of_a_row_changed_in_the_database_since_loading_shows_the_concurrency_message()
        Using form As New ConnexionBD1.Form1()
            form.Show()
            ' Changing the row behind the form's back makes its saved original values stale, so
            ' Sauvegarder updates 0 rows. The test expects one message reporting the concurrency
            ' violation, and Andrew stays in the file.
            Sql(Db, "UPDATE Employés SET Fonction = 'Directeur' WHERE [N° employé] = 2")
            Dim shown = Dialogs.Run(Sub() form.ButtonSauvegarder.PerformClick())
            Assert.Single(shown)
            Assert.Contains("Concurrency violation", shown(0))
            Assert.Equal("Andrew", Sql(Db, "SELECT Prénom FROM Employés WHERE [N° employé] = 2"))
        End Using
    End Sub

End Class
