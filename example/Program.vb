' Stores one employee registration and one e-DAA in an in-memory database through the SQL Server
' stand-in, then reads both back in new contexts and prints them.
Module Program
	Sub Main()
		' The two schema scripts are read from folders beneath the application's base directory,
		' so they must sit next to the executable.
		Dim scripts As String = AppDomain.CurrentDomain.BaseDirectory
		' All four contexts share this one connection; with SQLite an in-memory database lives
		' only while its connection stays open, so tables created in the first context are still
		' there for the later ones.
		Using connection As New StandInConnection("Data Source=:memory:")
			' Opened once here, so the database is kept between the contexts below.
			connection.Open()

			Using db As New DataClasses1DataContext(connection)
				' ExecuteCommand sends the whole script through StandInCommand, whose Translate
				' drops [dbo]. and turns int IDENTITY(1, 1) into INTEGER before SQLite runs it.
				db.ExecuteCommand(File.ReadAllText(Path.Combine(scripts, "WindowsApplication1", "EP_GOV.sql")))
				Dim state As New State With {.ID_State = 1, .State = "Bratislava region", .code_state = "BA"}
				Dim city As New City With {.City = "Bratislava", .State = state}
				Dim office As New OSSZ With {.ID_OSSZ = 1, .Name = "Social insurance office Bratislava"}
				Dim insurer As New InsuranceCompany With {.ID_InsuranceCompany = 1, .Name = "Health insurer", .Street = "Main", .HouseNo = "1", .City = city}
				Dim employer As New Employer With {.ID_Employer = 1, .Name = "Example Ltd", .Streat = "Harbour", .HouseNo = "7", .City = city, .State = state,
					.ActivityType = New ActivityType With {.ID_ActivityType = "01", .ActivityType = "Services"},
					.AnticipatedGroosIncome = 1200, .WorkLoad = "full", .IdentificationNo = "12345678", .StartDate = "2026-01-01", .StopDate = "2026-12-31"}
				' City, City1 and City2 all take the same City. Each setter adds the employee to a
				' different collection of that city and copies its UID into its own key column.
				' ID_State and Citizenship are plain numbers with no reference.
				Dim employe As New Employe With {.ID_Employe = 1, .City = city, .City1 = city, .City2 = city, .ID_State = 1, .Citizenship = 1,
					.IncomeType = New IncomeType With {.ID_IncomeType = "01", .IncomeType = "Salary"}, .InsuranceCompany = insurer,
					.MaritalStatuss = New MaritalStatuss With {.ID_MaritalStatus = 1, .MaritalStatus = "single"},
					.Sex = New Sex With {.ID_Sex = "F"c, .Sex = "female"}}
				Dim record As New PKNP With {.ID_PKNP = 1, .AddendaCount = 0, .[Date] = "2026-12-15", .Employer = employer, .Employe = employe,
					.InsuranceCompany = insurer, .OSSZ = office, .PKNPType = New PKNPType With {.ID_PKNPType = 1, .PKNPType = "registration"}}
				' Only the PKNP is queued, but the new objects reachable from it through its
				' references are inserted with it on SubmitChanges.
				db.PKNPs.InsertOnSubmit(record)
				db.SubmitChanges()
			End Using
			' A new context starts with an empty cache, so what follows is read back from the
			' database and not from the objects built above.
			Using db As New DataClasses1DataContext(connection)
				Dim employe As Employe = db.Employes.Single(Function(e) e.ID_Employe = 1)
				' Loaded on first use through Employe_PKNP (ID_Employe matched to
				' ID_EmployeTPKNP); Single throws unless exactly one row comes back.
				Dim record As PKNP = employe.PKNPs.Single()
				Console.WriteLine("Employe {0}: {1}, {2}, {3}, born in city {4}, PKNP {5} of {6} ({7}) at {8}",
					employe.ID_Employe, employe.Sex.Sex, employe.MaritalStatuss.MaritalStatus, employe.City.City, employe.City1.UID,
					record.PKNPType.PKNPType, record.[Date], record.Employer.Name, record.OSSZ.Name)
			End Using

			Using dc As New DataContext(connection)
				dc.ExecuteCommand(File.ReadAllText(Path.Combine(scripts, "Cyrinex", "Lornezo", "Business", "EMCS", "EMCS.sql")))
				Dim header As New tbDaaCabecera With {.IDDaa = Guid.NewGuid(), .NDaa = "26ES00000000000000001", .TipoDAA = 1, .TipoEnvioDAA = 1}
				For Each code As String In {"22042109", "22030001"}
					' Adding to the header's set sets the line's tbDaaCabecera and copies the
					' header's IDDaa into it, as EmcsTests checks.
					header.tbDaaLinea.Add(New tbDaaLinea With {.IDDaaLinea = Guid.NewGuid(), .CodNC1 = code, .Volumen_litros = 750.5D})
				Next
				' Only the first line added gets a package. After the ordering below, the output
				' shows 0 packages for 22030001 and 10 for 22042109, since Sum over an empty set
				' yields 0.
				header.tbDaaLinea(0).tbDaaLineaPaquete.Add(New tbDaaLineaPaquete With {.IDDaaLineaPaquete = Guid.NewGuid(), .IDTipoEmbalaje = "CT", .NumeroBultos = 10})
				header.tbDaaDetalleTransporte.Add(New tbDaaDetalleTransporte With {.IDDaaDetalleTransporte = Guid.NewGuid(), .UnidadTransporte = "1", .IdentidadUnidadTransporte = "1234-ABC"})
				dc.GetTable(Of tbDaaCabecera)().InsertOnSubmit(header)
				dc.SubmitChanges()
			End Using
			Using dc As New DataContext(connection)
				Dim header As tbDaaCabecera = dc.GetTable(Of tbDaaCabecera)().Single(Function(h) h.NDaa = "26ES00000000000000001")
				Console.WriteLine("e-DAA {0}: {1} lines, transport unit {2}", header.NDaa, header.tbDaaLinea.Count, header.tbDaaDetalleTransporte.Single().IdentidadUnidadTransporte)
				' Ordered by code, so the printed order doesn't depend on the order in which rows
				' come back.
				For Each line As tbDaaLinea In header.tbDaaLinea.OrderBy(Function(l) l.CodNC1)
					Console.WriteLine("  line {0}: {1} l, {2} package(s)", line.CodNC1, line.Volumen_litros, line.tbDaaLineaPaquete.Sum(Function(p) p.NumeroBultos))
				Next
			End Using
		End Using
	End Sub
End Module
