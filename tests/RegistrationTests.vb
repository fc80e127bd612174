''' <summary>
''' Exercises the DataClasses1DataContext entity classes in six facts. The first three run purely in
''' memory. They check that assigning a reference or adding to a child set keeps the other side's
''' set, the reference and the foreign key field in step. They also check that a key cannot be
''' changed while its reference is assigned. The next two inspect settings and mapping by reflection
''' without connecting anywhere. The last submits a whole object graph through a connection from
''' TestDatabase.Open, then reloads it in a second context on that same connection to check the
''' associations round-trip.
''' </summary>
Public Class RegistrationTests
	<Fact>
	Public Sub ReferencesAndSetsKeepBothSidesInStep()
		Dim state As New State With {.ID_State = 4}
		Dim city As New City With {.UID = 10, .State = state}
		Dim employer As New Employer With {.ID_Employer = 3}
		Dim employe As New Employe With {.ID_Employe = 5, .City = city}
		Dim record As New PKNP With {.Employer = employer}
		employe.PKNPs.Add(record)
		Dim other As New City
		' Adding to a set from the parent side must set the child's reference, so other.State
		' becomes state although it was never assigned directly.
		state.Cities.Add(other)

		Assert.Same(city, state.Cities(0))
		' ID_State_TCity is nullable, hence .Value; it takes 4 from the assigned State.
		Assert.Equal(4, city.ID_State_TCity.Value)
		Assert.Same(employe, city.Employes.Single())
		Assert.Equal(10, employe.UID_CityTEmployes)
		Assert.Same(record, employer.PKNPs.Single())
		Assert.Equal(3, record.ID_EmployerTPKNP)
		Assert.Same(employe, record.Employe)
		' record gets its employe only through employe.PKNPs.Add, yet both the reference and the
		' key of 5 follow.
		Assert.Equal(5, record.ID_EmployeTPKNP)
		Assert.Same(state, other.State)
	End Sub

	<Fact>
	Public Sub ReassigningMovesAndRemovingClears()
		Dim first As New City With {.UID = 1}, second As New City With {.UID = 2}
		' City and City1 are separate associations to City, tracked in City.Employes and
		' City.Employes1 respectively, as the asserts below show.
		Dim employe As New Employe With {.City = first, .City1 = first}
		Dim sex As New Sex With {.ID_Sex = "F"c}
		sex.Employes.Add(employe)

		' Reassigning must take employe out of first.Employes and put it in second.Employes,
		' moving the key from 1 to 2.
		employe.City = second
		' Removing from a parent's set clears the child's reference and resets its key, to 0 for
		' the birthplace city.
		first.Employes1.Remove(employe)
		sex.Employes.Remove(employe)

		Assert.Empty(first.Employes)
		Assert.Same(employe, second.Employes.Single())
		Assert.Equal(2, employe.UID_CityTEmployes)
		Assert.Null(employe.City1)
		Assert.Equal(0, employe.UID_CityBirthPlaceTEmployes)
		Assert.Null(employe.Sex)
		Assert.Equal(Nothing, employe.ID_SexTEmployes)
	End Sub

	<Fact>
	Public Sub KeyOfAnAssignedReferenceCannotBeSet()
		Dim employe As New Employe With {.City2 = New City With {.UID = 1}, .IncomeType = New IncomeType With {.ID_IncomeType = "01"}}
		Dim record As New PKNP With {.Employe = employe, .OSSZ = New OSSZ With {.ID_OSSZ = 1}}

		' While a reference is assigned, writing a different key throws, since the key would
		' otherwise disagree with the reference.
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() employe.UID_City2TEmployes = 2)
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() employe.ID_IncomeTypeTEmployes = "02")
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() record.ID_EmployeTPKNP = 2)
		Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() record.ID_OSSZTPKNP = 2)
		' Writing the value the reference already implies, 1, does not throw, and a key with no
		' assigned reference can be written freely.
		employe.UID_City2TEmployes = 1
		employe.ID_MaritalStatusTEmployes = 2
		Assert.Equal(2, employe.ID_MaritalStatusTEmployes)
	End Sub

	<Fact>
	Public Sub DefaultContextUsesTheEpGovSettingAndNoSettingHoldsAPassword()
		' Read by reflection from the context's own assembly, so the test sees the same settings
		' the parameterless constructor uses.
		Dim settings As Object = GetType(DataClasses1DataContext).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing)
		Dim setting As String = CStr(settings.GetType().GetProperty("EP_GOVConnectionString3").GetValue(settings))

		Using db As New DataClasses1DataContext()
			Assert.Equal(setting, db.Connection.ConnectionString)
			Assert.Contains("Initial Catalog=EP_GOV", setting)
		End Using
		' Every property whose name contains ConnectionString is checked, so a newly added setting
		' is covered without changing the test.
		For Each connection In settings.GetType().GetProperties().Where(Function(p) p.Name.Contains("ConnectionString"))
			Assert.DoesNotContain("Password", CStr(connection.GetValue(settings)), StringComparison.OrdinalIgnoreCase)
		Next
	End Sub

	<Fact>
	Public Sub EveryTableAndAssociationResolvesItsMapping()
		' Only mapping metadata is read here, so the data source is never connected to.
		Using db As New DataClasses1DataContext("Data Source=none")
			Dim tables = GetType(DataClasses1DataContext).GetProperties().Where(Function(p) p.PropertyType.IsGenericType AndAlso p.PropertyType.GetGenericTypeDefinition() Is GetType(Table(Of)))
			' Adding or removing a Table(Of T) property on the context means updating this count
			' of 13.
			Assert.Equal(13, tables.Count())
			For Each table In tables
				Dim entity As Type = table.PropertyType.GetGenericArguments()(0)
				Assert.Same(entity, CType(table.GetValue(db), ITable).ElementType)
				Dim meta = db.Mapping.GetTable(entity)
				Assert.NotNull(meta)
				For Each association In meta.RowType.Associations
					Assert.NotEmpty(association.ThisKey)
					' Keys are compared by underlying type, so a nullable Integer foreign key
					' still matches an Integer primary key.
					Assert.Equal(association.ThisKey.Select(Function(k) If(Nullable.GetUnderlyingType(k.Type), k.Type)), association.OtherKey.Select(Function(k) If(Nullable.GetUnderlyingType(k.Type), k.Type)))
					' A non-null Table means the association's target is itself mapped to a table
					' in this context.
					Assert.NotNull(association.OtherType.Table)
				Next
			Next
		End Using
	End Sub

	<Fact>
	Public Sub RegistersAnEmployeWithItsPknpRecord()
		' The connection outlives both contexts, so the second context reads the rows the first
		' one wrote to the same in-memory database.
		Using connection As StandInConnection = TestDatabase.Open("WindowsApplication1", "EP_GOV.sql")
			Dim home As City, birth As City
			Using db As New DataClasses1DataContext(connection)
				Dim state As New State With {.ID_State = 1, .State = "Home state"}, abroad As New State With {.ID_State = 2, .State = "Abroad"}
				' No UID is set on either city; the asserts after SubmitChanges show the database
				' generates them.
				home = New City With {.City = "Home", .State = state, .ZippCode = New ZippCode With {.ID_ZippCode = 1, .ZippCode = 81101}}
				birth = New City With {.City = "Birth", .State = abroad}
				Dim insurer As New InsuranceCompany With {.ID_InsuranceCompany = 6, .Name = "Insurer", .Street = "Main", .HouseNo = "1", .City = home}
				Dim employer As New Employer With {.ID_Employer = 7, .Name = "Employer", .Streat = "Quay", .HouseNo = "2", .City = home, .State = state,
					.ActivityType = New ActivityType With {.ID_ActivityType = "01", .ActivityType = "Services"},
					.WorkLoad = "full", .IdentificationNo = "12345678", .StartDate = "2026-01-01", .StopDate = "2026-12-31"}
				Dim employe As New Employe With {.ID_Employe = 8, .City = home, .City1 = birth, .City2 = home, .ID_State = 1, .Citizenship = 2,
					.IncomeType = New IncomeType With {.ID_IncomeType = "01", .IncomeType = "Salary"}, .InsuranceCompany = insurer,
					.MaritalStatuss = New MaritalStatuss With {.ID_MaritalStatus = 1, .MaritalStatus = "single"}, .Sex = New Sex With {.ID_Sex = "F"c, .Sex = "female"}}
				' Only the PKNP and the two States are submitted explicitly; the rest of the graph
				' is inserted because it is reachable through their references.
				db.PKNPs.InsertOnSubmit(New PKNP With {.ID_PKNP = 9, .[Date] = "2026-12-15", .Employer = employer, .Employe = employe, .InsuranceCompany = insurer,
					.OSSZ = New OSSZ With {.ID_OSSZ = 1, .Name = "Office"}, .PKNPType = New PKNPType With {.ID_PKNPType = 1, .PKNPType = "registration"}})
				db.States.InsertAllOnSubmit({state, abroad})
				db.SubmitChanges()
				Assert.NotEqual(0, home.UID)
				Assert.NotEqual(home.UID, birth.UID)
				' After submit, the generated birth UID has been copied into the employe's
				' birthplace key.
				Assert.Equal(birth.UID, employe.UID_CityBirthPlaceTEmployes)
			End Using

			Using db As New DataClasses1DataContext(connection)
				Dim employe As Employe = db.Employes.Single(Function(e) e.ID_Employe = 8)
				Dim record As PKNP = employe.PKNPs.Single()
				Assert.Equal({"Home", "Birth", "Home"}, {employe.City.City, employe.City1.City, employe.City2.City})
				Assert.Equal("Salary", employe.IncomeType.IncomeType)
				Assert.Equal("single", employe.MaritalStatuss.MaritalStatus)
				Assert.Equal("female", employe.Sex.Sex)
				Assert.Same(employe, employe.InsuranceCompany.Employes.Single())
				Assert.Same(employe, employe.States.Single().Employe)
				Assert.Same(employe, employe.States1.Single().Employe1)
				Assert.Same(employe, record.Employe)
				Assert.Equal("2026-12-15", record.[Date])
				Assert.Same(record, record.Employer.PKNPs.Single())
				Assert.Same(record, record.OSSZ.PKNPs.Single())
				Assert.Same(record, record.PKNPType.PKNPs.Single())
				Assert.Same(record, record.InsuranceCompany.PKNPs.Single())
				Assert.Equal("Services", record.Employer.ActivityType.ActivityType)
				Assert.Same(record.Employer, record.Employer.State.Employers.Single())
				' homeCity serves as home and work city and as the employer's, insurer's and zip
				' code's city, so each of its sets holds exactly one entity.
				Dim homeCity As City = employe.City
				Assert.Same(employe, homeCity.Employes.Single())
				Assert.Same(employe, homeCity.Employes2.Single())
				Assert.Same(employe, employe.City1.Employes1.Single())
				Assert.Same(record.Employer, homeCity.Employers.Single())
				Assert.Same(employe.InsuranceCompany, homeCity.InsuranceCompanies.Single())
				Assert.Same(homeCity, homeCity.ZippCode.Cities.Single())
				Assert.Same(homeCity, homeCity.State.Cities.Single())
			End Using
		End Using
	End Sub
End Class
