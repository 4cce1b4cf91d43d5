''' <summary>
''' Checks the employee_dbDataSet as a whole: lookups on Bulletien, the numbering of Account rows,
''' the typed row events of Employe, and whether copying, cloning and each serialization route
''' return a typed data set with the same rows. Filled builds the shared fixture of one employee
''' with a photo, one leave and one payslip, and AssertCopied checks that fixture in any copy.
''' </summary>
Public Class DataSetTests

    Private Shared Function Filled() As employee_dbDataSet
        Dim ds As New employee_dbDataSet()
        Dim employe = ds.Employe.AddEmployeRow("E001", "Alaoui Samir", "Comptable", "", "Rabat", "", "", #3/1/2015#, 2, New Byte() {7, 8}, "", #3/1/2015#, "M", #7/14/1985#)
        ds.Conge.AddCongeRow("C001", "Annuel", 10, #8/1/2024#, #8/11/2024#, "2024", "", "", "", employe, #7/20/2024#, "")
        ds.Bulletien.AddBulletienRow("B0001", "01", "2024", 191, 40, 5000, 5600, 2, 0, 0, 6, 300, 250, 5050, Nothing, 2, 300, 0, 0, #1/31/2024#)
        Return ds
    End Function

    <Fact>
    Public Sub PayslipIsFoundByNumberWithTypedValues()
        Dim ds = Filled()
        Dim slip = ds.Bulletien.FindByN_Bulletien("B0001")
        Assert.Equal("01", slip.Mois)
        Assert.Equal(300, slip.M_Retraite)
        Assert.Equal(CShort(5050), slip.Net_Payer)
        Assert.Equal(2.0F, slip.HS_Total)
        Assert.Equal(#1/31/2024#, slip.dateRec)
        ' Nothing was passed for Mat when the payslip was added, so its Mat column stays null.
        Assert.True(slip.IsMatNull())
        Dim noKey = ds.Bulletien.NewBulletienRow()
        ' A new row whose key N_Bulletien was never set breaks the non-null rule when it is added.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Bulletien.AddBulletienRow(noKey))
    End Sub

    <Fact>
    Public Sub AccountsAreNumberedDownwardsFromMinusOne()
        Dim ds As New employee_dbDataSet()
        Dim first = ds.Account.AddAccountRow("admin", "secret", "all", #1/1/2024#)
        Dim second = ds.Account.AddAccountRow("clerk", "pass", "read", #1/2/2024#)
        ' The test expects generated IDs to count down, first -1 and then -2, without any value
        ' being passed for ID.
        Assert.Equal(-1, first.ID)
        Assert.Equal(-2, second.ID)
        Assert.Equal("clerk", second.username)
        Assert.Equal("pass", second.password)
        Assert.Equal("read", second.permessions)
    End Sub

    <Fact>
    Public Sub TypedEventsHandOverRowAndAction()
        Dim ds As New employee_dbDataSet()
        Dim seen As New List(Of String)
        AddHandler ds.Employe.EmployeRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Mat)
        AddHandler ds.Employe.EmployeRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Mat)
        AddHandler ds.Employe.EmployeRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        Dim row = ds.Employe.AddEmployeRow("E001", "Alaoui Samir", "", "", "", "", "", #3/1/2015#, 0, Nothing, "", #3/1/2015#, "M", #7/14/1985#)
        row.Fonction = "Comptable"
        row.Delete()
        ' The expected order is Add, then Change for the Fonction edit, then Deleting while the
        ' row can still be read, and finally Deleted, whose handler reads only the action.
        Assert.Equal(New String() {"Changed Add E001", "Changed Change E001", "Deleting Delete E001", "Deleted Delete"}, seen.ToArray())

        Dim other = ds.Employe.AddEmployeRow("E002", "Bennani Sara", "", "", "", "", "", #3/1/2015#, 0, Nothing, "", #3/1/2015#, "F", #2/2/1990#)
        ' RemoveEmployeRow takes the row out of the table, so a later lookup by its key returns
        ' Nothing.
        ds.Employe.RemoveEmployeRow(other)
        Assert.Null(ds.Employe.FindByMat("E002"))
    End Sub

    Private Shared Sub AssertCopied(copy As employee_dbDataSet)
        Assert.IsType(Of employee_dbDataSet.EmployeDataTable)(copy.Employe)
        Dim employe = copy.Employe.FindByMat("E001")
        Assert.Equal("Alaoui Samir", employe.Nom_Prenom)
        ' Photo is compared by content, so the byte array must survive each kind of copy.
        Assert.Equal(New Byte() {7, 8}, employe.Photo)
        Assert.Equal("C001", employe.GetCongeRows().Single().N_Conge)
        Assert.Equal(CShort(5050), copy.Bulletien.FindByN_Bulletien("B0001").Net_Payer)
    End Sub

    <Fact>
    Public Sub CopiesAndSerializationKeepTheTypedDataSet()
        Dim ds = Filled()
        AssertCopied(CType(ds.Copy(), employee_dbDataSet))
        Dim clone = CType(ds.Clone(), employee_dbDataSet)
        ' Clone copies the schema and relations but no rows.
        Assert.Equal(0, clone.Employe.Count)
        Assert.NotNull(clone.Relations("EmployeConge"))
        Dim table = CType(ds.Employe.Clone(), employee_dbDataSet.EmployeDataTable)
        ' The cloned table must still be the typed EmployeDataTable, with its column property
        ' bound to the column of the same name.
        Assert.Same(table.Columns("Mat"), table.MatColumn)

        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim fromXml As New employee_dbDataSet()
        fromXml.ReadXml(New StringReader(xml.ToString()))
        AssertCopied(fromXml)

        ' AcceptChanges first makes every row Unchanged, so only the Fonction edit below shows up
        ' as Modified in the DiffGram.
        ds.AcceptChanges()
        ds.Employe.FindByMat("E001").Fonction = "Chef comptable"
        Dim diff As New StringWriter()
        ds.WriteXml(diff, XmlWriteMode.DiffGram)
        Dim fromDiff As New employee_dbDataSet()
        fromDiff.ReadXml(New StringReader(diff.ToString()), XmlReadMode.DiffGram)
        Assert.Equal(DataRowState.Modified, fromDiff.Employe.FindByMat("E001").RowState)
        Assert.Equal(DataRowState.Unchanged, fromDiff.Bulletien.FindByN_Bulletien("B0001").RowState)
        ' RejectChanges undoes the edit, so the later serializations see the original Fonction.
        ds.RejectChanges()

        Dim serializer As New XmlSerializer(GetType(employee_dbDataSet))
        Dim ser As New StringWriter()
        serializer.Serialize(ser, ds)
        AssertCopied(CType(serializer.Deserialize(New StringReader(ser.ToString())), employee_dbDataSet))

        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound to its start before it is read back.
        stream.Position = 0
        AssertCopied(CType(formatter.Deserialize(stream), employee_dbDataSet))
    End Sub
End Class
