''' <summary>
''' Finds every mapped entity type by reflection and sets each writable column or reference property
''' twice on a new instance. It records the events raised each time to check their order and names.
''' </summary>
Public Class EntityEventsTests
	''' <summary>
	''' One sample value per column type; a property whose type is missing here fails the lookup.
	''' </summary>
	Private Shared ReadOnly Samples As New Dictionary(Of Type, Object) From {
		{GetType(Integer), 7}, {GetType(String), "x"}, {GetType(Char), "x"c}, {GetType(Boolean), True},
		{GetType(Decimal), 1.5D}, {GetType(Date), New Date(2026, 12, 15)}, {GetType(Guid), New Guid("5a1d0c8e-2f7b-4c3e-9d61-0b8f4e2a7c10")}}

	' Every column and reference of every entity of both models: PropertyChanging, then PropertyChanged with the
	' property's own name when the value changes; nothing when it gets the value it already holds.
	<Fact>
	Public Sub SettersRaiseNamedEventsOnlyOnARealChange()
		Dim entities = GetType(Employe).Assembly.GetTypes().Where(Function(t) t.IsDefined(GetType(Mapping.TableAttribute), False))
		' Exactly 20 mapped types across both models are expected.
		Assert.Equal(20, entities.Count())
		For Each entityType As Type In entities
			' Generic types are skipped except Nullable, which leaves out the EntitySet
			' properties.
			For Each prop In entityType.GetProperties().Where(Function(p) p.CanWrite AndAlso (Not p.PropertyType.IsGenericType OrElse Nullable.GetUnderlyingType(p.PropertyType) IsNot Nothing))
				Dim entity As Object = Activator.CreateInstance(entityType)
				' A reference property gets a new instance of its entity type; a column gets the
				' sample for its type, or for the type under Nullable.
				Dim value As Object = If(prop.PropertyType.IsDefined(GetType(Mapping.TableAttribute), False),
					Activator.CreateInstance(prop.PropertyType), Samples(If(Nullable.GetUnderlyingType(prop.PropertyType), prop.PropertyType)))
				Dim raised As New List(Of String)
				AddHandler CType(entity, INotifyPropertyChanging).PropertyChanging, Sub(s, e) raised.Add("changing")
				AddHandler CType(entity, INotifyPropertyChanged).PropertyChanged, Sub(s, e) raised.Add(e.PropertyName)

				prop.SetValue(entity, value)
				Assert.Equal("changing", raised.First())
				Assert.Equal(prop.Name, raised.Last())
				' Every name other than "changing", such as a key column changed along with a
				' reference, must be a property of the entity type.
				Assert.All(raised.Skip(1).Where(Function(n) n <> "changing"), Sub(n) Assert.NotNull(entityType.GetProperty(n)))
				raised.Clear()
				prop.SetValue(entity, value)
				Assert.Empty(raised)
			Next
		Next
	End Sub
End Class
