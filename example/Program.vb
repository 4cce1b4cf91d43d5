''' <summary>
''' Builds an in-memory employee_dbDataSet with two Employe rows and one Bulletien row, then looks
''' up the second employee by its Mat key and prints its name and function, followed by the
''' payslip's number and net pay. Nothing is loaded from or saved to a database.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New employee_dbDataSet()
        ds.Employe.AddEmployeRow("E001", "Alaoui Samir", "Comptable", "12 rue des Lilas", "Rabat", "s.alaoui@example.com",
            "0600000000", #3/1/2015#, 2, Nothing, "", #3/1/2015#, "M", #7/14/1985#)
        ds.Employe.AddEmployeRow("E002", "Bennani Sara", "Technicienne", "4 avenue Hassan II", "Fes", "s.bennani@example.com",
            "0611111111", #9/15/2018#, 0, Nothing, "", #9/15/2018#, "F", #2/2/1990#)
        Dim slip = ds.Bulletien.AddBulletienRow("B0001", "01", "2024", 191, 40, 5000, 5600, 2, 0, 0, 6, 300, 250, 5050,
            Nothing, 2, 300, 0, 0, #1/31/2024#)

        Dim employe = ds.Employe.FindByMat("E002")
        Console.WriteLine("Employee {0}: {1}, {2}", employe.Mat, employe.Nom_Prenom, employe.Fonction)
        Console.WriteLine("Payslip {0} net pay: {1}", slip.N_Bulletien, slip.Net_Payer)
    End Sub
End Module
