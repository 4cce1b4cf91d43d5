''' <summary>
''' Tests the Employe table. AddEmploye adds a fully filled row under the given Mat, and the tests
''' use it to check lookup by that key with typed values, and the table's rules on duplicates, text
''' lengths and null columns.
''' </summary>
Public Class EmployeTests

    Private Shared Function AddEmploye(ds As employee_dbDataSet, mat As String) As employee_dbDataSet.EmployeRow
        Return ds.Employe.AddEmployeRow(mat, "Alaoui Samir", "Comptable", "12 rue des Lilas", "Rabat", "s.alaoui@example.com",
            "0600000000", #3/1/2015#, 2, New Byte() {1, 2, 3}, "cv.pdf", #3/1/2015#, "M", #7/14/1985#)
    End Function

    <Fact>
    Public Sub AddedEmployeIsFoundByMatWithTypedValues()
        Dim ds As New employee_dbDataSet()
        AddEmploye(ds, "E001")
        AddEmploye(ds, "E002")

        Dim row = ds.Employe.FindByMat("E001")

        Assert.Equal("Alaoui Samir", row.Nom_Prenom)
        Assert.Equal("Comptable", row.Fonction)
        Assert.Equal(CShort(2), row.Enfants)
        Assert.Equal(#7/14/1985#, row.Date_N)
        Assert.Equal(New Byte() {1, 2, 3}, row.Photo)
        Assert.Null(ds.Employe.FindByMat("E999"))
    End Sub

    <Fact>
    Public Sub EmployeRulesRefuseBadRowsAndReportNulls()
        Dim ds As New employee_dbDataSet()
        AddEmploye(ds, "E001")
        Assert.Throws(Of ConstraintException)(Sub() AddEmploye(ds, "E001"))
        ' A Nom_Prenom of 51 characters is refused, and so is an eight-character Mat on the next
        ' line.
        Assert.Throws(Of ArgumentException)(Sub() ds.Employe.FindByMat("E001").Nom_Prenom = New String("x"c, 51))
        Assert.Throws(Of ArgumentException)(Sub() AddEmploye(ds, "E0000001"))

        Dim row = ds.Employe.NewEmployeRow()
        row.Mat = "E003"
        ds.Employe.AddEmployeRow(row)
        Assert.True(row.IsEmailNull())
        ' Reading a null column through its typed property throws instead of returning a value.
        Assert.Throws(Of StrongTypingException)(Function() row.Email)
        row.Email = "a@b.c"
        ' SetEmailNull turns an assigned value back into null.
        row.SetEmailNull()
        Assert.True(row.IsEmailNull())
    End Sub
End Class
