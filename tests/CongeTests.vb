''' <summary>
''' Tests the Conge leave table and the report tables of employee_dbDataSet, all built in memory.
''' The first test ties leaves to an employee through the row object passed to AddCongeRow, then
''' checks navigation between parent and child and lookup by key. The second adds one row to each
''' report table and reads its typed properties back, then checks how null columns are reported.
''' </summary>
Public Class CongeTests

    <Fact>
    Public Sub LeavesBelongToTheirEmploye()
        Dim ds As New employee_dbDataSet()
        Dim employe = ds.Employe.AddEmployeRow("E001", "Alaoui Samir", "Comptable", "", "Rabat", "", "", #3/1/2015#, 0, Nothing, "", #3/1/2015#, "M", #7/14/1985#)
        ' Passing the EmployeRow rather than a Mat string is what ties the leave to that employee;
        ' the test later expects its Mat column to read back as E001.
        ds.Conge.AddCongeRow("C001", "Annuel", 10, #8/1/2024#, #8/11/2024#, "2024", "", "", "", employe, #7/20/2024#, "")
        ds.Conge.AddCongeRow("C002", "Maladie", 3, #11/4/2024#, #11/7/2024#, "2024", "", "", "", employe, #11/4/2024#, "")

        Assert.Equal(2, employe.GetCongeRows().Length)
        ' Each child row must point back to the very same parent object, not merely to an equal
        ' one.
        Assert.All(employe.GetCongeRows(), Sub(c) Assert.Same(employe, c.EmployeRow))
        Dim conge = ds.Conge.FindByN_Conge("C002")
        Assert.Equal("Maladie", conge.Type)
        Assert.Equal(CShort(3), conge.Nbr_Jours)
        Assert.Equal(#11/4/2024#, conge.D_Sortie)
        Assert.Equal(#11/7/2024#, conge.D_Retour)
        Assert.Equal("E001", conge.Mat)
        ' Reusing the key C002 with otherwise different values must be refused, so N_Conge is
        ' unique within the table.
        Assert.Throws(Of ConstraintException)(Sub() ds.Conge.AddCongeRow("C002", "Annuel", 1, #1/1/2025#, #1/2/2025#, "2025", "", "", "", employe, #1/1/2025#, ""))
    End Sub

    <Fact>
    Public Sub ReportTablesReadBackTypedValuesAndNulls()
        Dim ds As New employee_dbDataSet()
        Dim slip = ds.BulletienWithEmployeName.AddBulletienWithEmployeNameRow("B0001", "01", "2024", 191, 40, 5000, 5600, 2, 0, 0, 6.5F, 300, 0, 0, 6, 300, 250, 5050, "E001", #1/31/2024#, "Alaoui Samir", 100, 50, #1/1/2024#, "Comptable")
        Assert.Equal(5050.0F, slip.Net_Payer)
        Assert.Equal(#1/1/2024#, slip.DateMY)
        Assert.Equal(50.0, slip.Taxes)
        Dim stats = ds.CongeStats.AddCongeStatsRow(12.5, 3, "E001", "9", "Annuel")
        Assert.Equal(12.5, stats.Tot_Conges)
        Assert.Equal(CShort(3), stats.Rec_Conges)
        Dim details = ds.CongeWithEmployeDetails.AddCongeWithEmployeDetailsRow("C001", "Annuel", 10, #8/1/2024#, #8/11/2024#, "2024", "", "E001", #7/20/2024#, "Alaoui Samir", "Comptable", #3/1/2015#, "0600000000", "Rabat", "12 rue des Lilas", "Cadre", "Adrs", "Vil", "Tel")
        Assert.Equal("Cadre", details._Class)
        Assert.Equal(#3/1/2015#, details.DEM)
        Assert.Equal("Tel", details.Tel)
        Dim general = ds.GeneralStats.AddGeneralStatsRow(10, 4, 6, 1.5, 38.2D, 10)
        Assert.Equal(38.2D, general.AvgAge)
        Assert.Equal(6, general.Male)
        Dim range = ds.AgeRange.AddAgeRangeRow("30-39", 4)
        Assert.Equal("30-39", range.AgeGroup)
        Assert.Equal(4, range.CountOfAgeGroup)

        ' A row added without setting any column keeps every column null; the Is...Null methods
        ' report this, while the typed property getter throws StrongTypingException.
        Dim blank = ds.CongeWithEmployeDetails.NewCongeWithEmployeDetailsRow()
        ds.CongeWithEmployeDetails.AddCongeWithEmployeDetailsRow(blank)
        Assert.True(blank.IsN_CongeNull())
        Assert.True(blank.IsClassNull())
        Assert.Throws(Of StrongTypingException)(Function() blank.Tel)
        Dim blankSlip = ds.BulletienWithEmployeName.NewBulletienWithEmployeNameRow()
        ds.BulletienWithEmployeName.AddBulletienWithEmployeNameRow(blankSlip)
        Assert.True(blankSlip.IsFonctionNull())
        Assert.True(blankSlip.IsM_RetraiteNull())
        ' SetT_RetraiteNull clears a value that was given when the row was added.
        slip.SetT_RetraiteNull()
        Assert.True(slip.IsT_RetraiteNull())
    End Sub
End Class
